' Encrypts a document for one recipient certificate and decrypts it back, using the CmsDocument
' type from the imported security library, and reports each outcome as a status string from
' clControlMensajes. The caller sets the properties first, and both methods read them.
' originalDocumento is the input when encrypting and the output when decrypting, and
' encriptadoDocumento is the other way round. Only decryption uses passwordFirmante. Any exception
' becomes the error string.
Option Strict Off
Option Explicit On
Imports Com.Advantage.Security.Beans
Public Class clDocuCrypto
    Private _certificadoFirmante As String
    Private _certificadoTipo As Integer
    Private _encriptaDocumento As String
    Private _originalDocumento As String
    ''' <summary>
    ''' Supplies the success and error strings that both methods return.
    ''' </summary>
    Private controlMensajes As New clControlMensajes
    Private _passwordFirmante As String

    Public Property originalDocumento() As String
        Get
            Return _originalDocumento
        End Get
        Set(ByVal value As String)
            _originalDocumento = value
        End Set
    End Property

    Public Property encriptadoDocumento() As String
        Get
            Return _encriptaDocumento
        End Get
        Set(ByVal value As String)
            _encriptaDocumento = value
        End Set
    End Property

    Public Property certificadoTipo() As Integer
        Get
            Return _certificadoTipo
        End Get
        Set(ByVal value As Integer)
            _certificadoTipo = value
        End Set
    End Property

    Public Property certificadoFirmante() As String
        Get
            Return _certificadoFirmante
        End Get
        Set(ByVal value As String)
            _certificadoFirmante = value
        End Set
    End Property

    Public Property passwordFirmante() As String
        Get
            Return _passwordFirmante
        End Get
        Set(ByVal value As String)
            _passwordFirmante = value
        End Set
    End Property

    ''' <summary>
    ''' Encripta un documento
    ''' </summary>
    Function EncriptaDocumento() As String
        Dim documento As CmsDocument
        Try
            documento = New CmsDocument(originalDocumento)
            ' The certificate type and certificate are the same pair that decryption later passes
            ' to Decrypt.
            documento.AddReciever(certificadoTipo, certificadoFirmante)
            documento.Encrypt()
            documento.Write(encriptadoDocumento)
            Return controlMensajes.RespuestaCorrecta
        Catch ex As Exception
            Return controlMensajes.Errordefuncion
        End Try
    End Function

    '---------- Desencriptar el documento ----------

    ''' <summary>
    ''' desencripta un documento
    ''' </summary>
    Function DesEncriptaDocumento() As String
        Dim recep As New CmsDocument
        Try
            recep.Load(encriptadoDocumento)
            ' Decrypting needs the password as well as the certificate pair that encryption used.
            recep.Decrypt(certificadoTipo, certificadoFirmante, passwordFirmante)
            recep.GetDocumenToFile(originalDocumento)

            Return controlMensajes.RespuestaCorrecta
        Catch ex As Exception
            Return controlMensajes.Errordefuncion
        End Try
    End Function

End Class
