' The cipher pair of the wire protocol: the client sends user, password and document tokens through
' Encriptado, and the server's answers come back through DesEncriptado. The backend stand-in links
' this same file, so both ends encode and decode with one code.
Partial Public Module mdlGenerales

    ''' <summary>
    ''' Encodes pTexto with the key that pVariante names (AES, key and IV from SHA-256 of the
    ''' variant): the same text and variant always give the same Base64 text, so a token can be
    ''' recomputed and compared by the other end.
    ''' </summary>
    Public Function Encriptado(ByVal pTexto As String, ByVal pVariante As String) As String
        If pTexto Is Nothing Then Return Nothing
        Using aes As System.Security.Cryptography.Aes = CifradorDeVariante(pVariante)
            Dim datos As Byte() = System.Text.Encoding.UTF8.GetBytes(pTexto)
            Using cifrador As System.Security.Cryptography.ICryptoTransform = aes.CreateEncryptor()
                Return System.Convert.ToBase64String(cifrador.TransformFinalBlock(datos, 0, datos.Length))
            End Using
        End Using
    End Function

    ''' <summary>Decodes what Encriptado gave for the same variant.</summary>
    Public Function DesEncriptado(ByVal pCifrado As String, ByVal pVariante As String) As String
        If pCifrado Is Nothing Then Return Nothing
        If pCifrado = "" Then Return ""
        Using aes As System.Security.Cryptography.Aes = CifradorDeVariante(pVariante)
            Dim datos As Byte() = System.Convert.FromBase64String(pCifrado)
            Using descifrador As System.Security.Cryptography.ICryptoTransform = aes.CreateDecryptor()
                Return System.Text.Encoding.UTF8.GetString(descifrador.TransformFinalBlock(datos, 0, datos.Length))
            End Using
        End Using
    End Function

    Private Function CifradorDeVariante(ByVal pVariante As String) As System.Security.Cryptography.Aes
        Dim clave As Byte()
        Using sha As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create()
            clave = sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes("VALMELIX|" & pVariante))
        End Using
        Dim aes As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
        aes.Key = clave
        Dim iv(15) As Byte
        System.Array.Copy(clave, 16, iv, 0, 16)
        aes.IV = iv
        Return aes
    End Function

End Module
