' Signs documents and checks their signatures through the CmsDocument class. Every input comes
' from the public properties below, so set the source (originalDocumento or
' originalBytesDocumento), certificadoTipo, certificadoFirmante and passwordFirmante before
' signing, and set firmadoDocumento before verifying. FirmarDocumento writes to firmadoDocumento,
' and ObtenerDocumentoFirmado loads that same property, so the two can run as a sign-then-verify
' sequence. Results are returned as PAR_ControlMensajes responses, or as Nothing for the byte
' variant, rather than thrown.
Option Explicit On
Imports System.IO.File
Public Class clDocuSign

    Function FirmarDocumento() As String
        Try
            Dim objCmsDocument As _
                    New Com.Advantage.Security.Beans.CmsDocument(originalDocumento)
            objCmsDocument.AddSigner(certificadoTipo, certificadoFirmante, passwordFirmante)
            objCmsDocument.Sign()
            objCmsDocument.Write(firmadoDocumento)
            ' A failure in construction, signer setup, signing or writing goes to the catch and
            ' returns the incorrect response; the exception is discarded.
            Return PAR_ControlMensajes.RespuestaCorrecta
        Catch ex As Exception
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function
    Function FirmarBytesDocumento() As Byte()
        Dim bytes() As Byte = Nothing
        Try
            Dim objCmsDocument As _
                    New Com.Advantage.Security.Beans.CmsDocument
            Dim nReadResult As Integer, nRead As Integer
            nRead = 0
            objCmsDocument.Document = originalBytesDocumento
            objCmsDocument.AddSigner(certificadoTipo, certificadoFirmante, passwordFirmante)
            objCmsDocument.Sign()
            Dim documentStream As System.IO.Stream = objCmsDocument.GetDocumentToArray()
            ' Convert.ToInt32 throws for a stream longer than Int32.MaxValue bytes, and the catch
            ' then turns that into a Nothing result.
            Dim len As Integer = Convert.ToInt32(documentStream.Length)
            nReadResult = 0
            ReDim bytes(len - 1)
            documentStream.Read(bytes, 0, len)
            documentStream.Position = 0
            nReadResult = documentStream.Read(bytes, nReadResult, len)
            documentStream.Close()
            Return bytes
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Function ObtenerDocumentoFirmado() As String
        Dim objCmsDocument As New Com.Advantage.Security.Beans.CmsDocument
        Try
            objCmsDocument.Load(firmadoDocumento)
            ' A False from VerifySigns and a failure while loading give the same incorrect
            ' response, so a caller cannot tell them apart.
            If objCmsDocument.VerifySigns() Then
                Return PAR_ControlMensajes.RespuestaCorrecta
            Else
                Return PAR_ControlMensajes.RespuestaInCorrecta

            End If
        Catch ex As Exception
            Return PAR_ControlMensajes.RespuestaInCorrecta

        End Try
    End Function
    Property originalDocumento As String
    Property firmadoDocumento As String
    Property certificadoFirmante As String
    Property passwordFirmante As String
    Property certificadoTipo As Integer
    Property originalBytesDocumento As Byte()
    Dim controlMensajes As New clControlMensajes

End Class
