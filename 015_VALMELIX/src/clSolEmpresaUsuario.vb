''' <summary>
''' Holds one user entry of an enterprise request as a set of string properties. Each property reads
''' and writes exactly one private field, with no validation, conversion or defaults. Every value,
''' including the identifier fields, is therefore a String that stays Nothing until a caller assigns
''' it. Callers fill an instance property by property and read the values back the same way, and the
''' class keeps no other state and has no behaviour of its own.
''' </summary>
Public Class clSolEmpresaUsuario

    Private _nidsolempresa As String
    Private _ptda_usuario As String
    Private _nombre As String
    Private _apellidopat As String
    Private _apellidomat As String
    Private _usuario As String
    Private _password As String
    Private _cargo As String
    Private _telefono As String
    Private _email As String
    Private _nidusuario As String
    Private _nidcertificado As String

    ''' <summary>
    ''' The name NidPadre does not match its backing field: it reads and writes _nidsolempresa, so
    ''' code that searches by field name will not find it under this name.
    ''' </summary>
    Public Property NidPadre() As String
        Get
            Return _nidsolempresa
        End Get
        Set(ByVal Value As String)
            _nidsolempresa = Value
        End Set
    End Property

    ''' <summary>
    ''' The name Ptda does not match its backing field either: it maps to _ptda_usuario.
    ''' </summary>
    Public Property Ptda() As String
        Get
            Return _ptda_usuario
        End Get
        Set(ByVal Value As String)
            _ptda_usuario = Value
        End Set
    End Property

    Public Property Nombre() As String
        Get
            Return _nombre
        End Get
        Set(ByVal Value As String)
            _nombre = Value
        End Set
    End Property

    Public Property ApellidoPaterno() As String
        Get
            Return _apellidopat
        End Get
        Set(ByVal Value As String)
            _apellidopat = Value
        End Set
    End Property

    Public Property ApellidoMaterno() As String
        Get
            Return _apellidomat
        End Get
        Set(ByVal Value As String)
            _apellidomat = Value
        End Set
    End Property

    Public Property Usuario() As String
        Get
            Return _usuario
        End Get
        Set(ByVal Value As String)
            _usuario = Value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return _password
        End Get
        Set(ByVal Value As String)
            _password = Value
        End Set
    End Property

    Public Property Cargo() As String
        Get
            Return _cargo
        End Get
        Set(ByVal Value As String)
            _cargo = Value
        End Set
    End Property

    Public Property Telefono() As String
        Get
            Return _telefono
        End Get
        Set(ByVal Value As String)
            _telefono = Value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return _email
        End Get
        Set(ByVal Value As String)
            _email = Value
        End Set
    End Property

    Public Property Nidusuario() As String
        Get
            Return _nidusuario
        End Get
        Set(ByVal Value As String)
            _nidusuario = Value
        End Set
    End Property

    Public Property Nidcertificado() As String
        Get
            Return _nidcertificado
        End Get
        Set(ByVal Value As String)
            _nidcertificado = Value
        End Set
    End Property
End Class
