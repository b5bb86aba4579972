''' <summary>
''' A file put into a zip archive by AddFileToZip: the archive, the entry's name and the sizes of
''' the file before and after compression.
''' </summary>
Public Class clArchiveFile
    Public Property Archivo As String
    Public Property Nombre As String
    Public Property Tamano As Long
    Public Property TamanoComprimido As Long
End Class

Partial Public Module mdlGenerales

    ''' <summary>
    ''' Writes pstrArchivo as the only entry of the zip pstrZip (protected by pstrPassword unless it
    ''' is ""), as the signed documents are stored in FIRMADO.
    ''' </summary>
    Public Function AddFileToZip(ByVal pstrArchivo As String, ByVal pstrZip As String, ByVal pstrPassword As String) As clArchiveFile
        Dim resultado As New clArchiveFile
        resultado.Archivo = pstrZip
        resultado.Nombre = obtenerNombreDeArchivo(pstrArchivo)
        Dim contenido As Byte() = System.IO.File.ReadAllBytes(pstrArchivo)
        resultado.Tamano = contenido.Length
        Using zip As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(System.IO.File.Create(pstrZip))
            If pstrPassword <> "" Then zip.Password = pstrPassword
            Dim entrada As New ICSharpCode.SharpZipLib.Zip.ZipEntry(resultado.Nombre)
            entrada.DateTime = System.IO.File.GetLastWriteTime(pstrArchivo)
            entrada.Size = contenido.Length
            zip.PutNextEntry(entrada)
            zip.Write(contenido, 0, contenido.Length)
            zip.CloseEntry()
            zip.Finish()
            resultado.TamanoComprimido = entrada.CompressedSize
        End Using
        Return resultado
    End Function

End Module
