Partial Public Class clDocumento
    ''' <summary>
    ''' Uploads a file as an attachment of this document. The work is MdlGeneralesEX.clDocumento1's
    ''' almacenarArchivo (same arguments and reply); this document's nid, company and user are
    ''' handed to it, and its message is kept in mensajes.
    ''' </summary>
    Public Function almacenarArchivo(ByVal pstrArchivo As String, ByVal pEstado As String, Optional ByVal pDescripcion As String = "") As Boolean
        Dim objDocumento As New MdlGeneralesEX.clDocumento1
        objDocumento.nid = Me.nid
        objDocumento.nidempresa = Me.nidempresa
        objDocumento.nidusuario = Me.nidusuario
        almacenarArchivo = objDocumento.almacenarArchivo(pstrArchivo, pEstado, pDescripcion)
        If objDocumento.mensajes <> "" Then _mensajes = objDocumento.mensajes
    End Function
End Class
