''' <summary>
''' Holds the shared data of a document record as plain string properties for derived classes to
''' extend, since MustInherit blocks creating it directly. Each property only stores and returns its
''' value, with no validation, conversion or change notification, so any value, including Nothing or
''' an empty string, is kept as given. Several properties have a counterpart whose name starts with
''' nombre_, but nothing links the two, so callers must set both to keep them consistent. Every
''' value starts as Nothing until it is assigned.
''' </summary>
Public MustInherit Class inDocumento

    ''' <summary>
    ''' These two are auto-implemented, unlike the rest, but they behave the same as the explicit
    ''' properties below. Nothing ties nombre_rol_usuario to nidrolusuario, so setting one leaves
    ''' the other as it was.
    ''' </summary>
    Public Property nombre_rol_usuario As String
    Public Property nidrolusuario As String


#Region "Propiedades"

    ''' <summary>
    ''' Because this backing field is Private, derived classes cannot reach it directly and must
    ''' read and write it through nid, like every other caller.
    ''' </summary>
    Private _nid As String
    Public Property nid() As String
        Get
            Return _nid
        End Get
        Set(ByVal value As String)
            _nid = value
        End Set
    End Property

    Private _asunto As String
    Public Property asunto() As String
        Get
            Return _asunto
        End Get
        Set(ByVal value As String)
            _asunto = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a string with no parsing, so its format is whatever the caller supplies. Comparing
    ''' or sorting these values orders them as text, so "10/01/2020" comes before "9/01/2020"
    ''' because "1" sorts before "9".
    ''' </summary>
    Private _fechacreacion As String
    Public Property fechacreacion() As String
        Get
            Return _fechacreacion
        End Get
        Set(ByVal value As String)
            _fechacreacion = value
        End Set
    End Property

    Private _codigo As String
    Public Property codigo() As String
        Get
            Return _codigo
        End Get
        Set(ByVal value As String)
            _codigo = value
        End Set
    End Property

    ''' <summary>
    ''' estadodoc and nidestado_proceso are separate fields, so updating one does not change the
    ''' other.
    ''' </summary>
    Private _estadodoc As String
    Public Property estadodoc() As String
        Get
            Return _estadodoc
        End Get
        Set(ByVal value As String)
            _estadodoc = value
        End Set
    End Property

    Private _nidusuario As String
    Public Property nidusuario() As String
        Get
            Return _nidusuario
        End Get
        Set(ByVal value As String)
            _nidusuario = value
        End Set
    End Property

    Private _nidempresa As String
    Public Property nidempresa() As String
        Get
            Return _nidempresa
        End Get
        Set(ByVal value As String)
            _nidempresa = value
        End Set
    End Property

    Private _tipodocumento As String
    Public Property tipodocumento() As String
        Get
            Return _tipodocumento
        End Get
        Set(ByVal value As String)
            _tipodocumento = value
        End Set
    End Property

    Private _descripcion As String
    Public Property descripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal value As String)
            _descripcion = value
        End Set
    End Property

    Private _nombre_tipodocumento As String
    Public Property nombre_tipodocumento() As String
        Get
            Return _nombre_tipodocumento
        End Get
        Set(ByVal value As String)
            _nombre_tipodocumento = value
        End Set
    End Property

    Private _nombre_empresa As String
    Public Property nombre_empresa() As String
        Get
            Return _nombre_empresa
        End Get
        Set(ByVal value As String)
            _nombre_empresa = value
        End Set
    End Property

    Private _nombre_usuario As String
    Public Property nombre_usuario() As String
        Get
            Return _nombre_usuario
        End Get
        Set(ByVal value As String)
            _nombre_usuario = value
        End Set
    End Property

    Private _nombre_estadodoc As String
    Public Property nombre_estadodoc() As String
        Get
            Return _nombre_estadodoc
        End Get
        Set(ByVal value As String)
            _nombre_estadodoc = value
        End Set
    End Property

    Private _nombre_empresa_estado As String
    Public Property nombre_empresa_estado() As String
        Get
            Return _nombre_empresa_estado
        End Get
        Set(ByVal value As String)
            _nombre_empresa_estado = value
        End Set
    End Property

    ''' <summary>
    ''' Held apart from nidempresa and nidempresadestino. The class never copies or compares these
    ''' values, so keeping them related is up to the caller.
    ''' </summary>
    Private _nidempresa_proceso As String
    Public Property nidempresa_proceso() As String
        Get
            Return _nidempresa_proceso
        End Get
        Set(ByVal value As String)
            _nidempresa_proceso = value
        End Set
    End Property

    Private _nidestado_proceso As String
    Public Property nidestado_proceso() As String
        Get
            Return _nidestado_proceso
        End Get
        Set(ByVal value As String)
            _nidestado_proceso = value
        End Set
    End Property

    Private _nidautoasignado As String
    Public Property nidautoasignado() As String
        Get
            Return _nidautoasignado
        End Get
        Set(ByVal value As String)
            _nidautoasignado = value
        End Set
    End Property

    Private _nombre_autoasignado As String
    Public Property nombre_autoasignado() As String
        Get
            Return _nombre_autoasignado
        End Get
        Set(ByVal value As String)
            _nombre_autoasignado = value
        End Set
    End Property

    Private _nidempresadestino As String
    Public Property nidempresadestino() As String
        Get
            Return _nidempresadestino
        End Get
        Set(ByVal value As String)
            _nidempresadestino = value
        End Set
    End Property

    ''' <summary>
    ''' A single string rather than a list, so adding a message means replacing or concatenating the
    ''' existing text. Assigning a new value directly loses the earlier content.
    ''' </summary>
    Private _mensajes As String
    Public Property mensajes() As String
        Get
            Return _mensajes
        End Get
        Set(ByVal value As String)
            _mensajes = value
        End Set
    End Property

#End Region

End Class
