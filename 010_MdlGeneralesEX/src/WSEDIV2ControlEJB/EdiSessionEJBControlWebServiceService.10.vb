Option Strict Off
Option Explicit On


Namespace WSEDIV2ControlEJB
    
    ''' <summary>
    ''' The piece of the generated EdiSessionEJBControlWebServiceService proxy that its other pieces
    ''' (in the host's web-reference folder) leave out: the binding, the constructor that reads the
    ''' service address from this library's settings, the Url and credential members, and the callbacks
    ''' and completion events of the three operations whose Async methods are in the first piece.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EdiSessionEJBControlWebServiceSoapHttp", [Namespace]:="http://ediejbcontrol/")>  _
    Partial Public Class EdiSessionEJBControlWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private AduanaMultipleConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AduanaMultipleDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AvisoArriboConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Event AduanaMultipleConsultaCompleted As AduanaMultipleConsultaCompletedEventHandler
        
        Public Event AduanaMultipleDocumentoCompleted As AduanaMultipleDocumentoCompletedEventHandler
        
        Public Event AvisoArriboConsultaCompleted As AvisoArriboConsultaCompletedEventHandler
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.MdlGeneralesEX_WSEDIV2ControlEJB_EdiSessionEJBControlWebServiceService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
