' The DOCUMENTOS table that clWidgets.ObtieneDocumentos fills (the desktop's document widget): its columns in the
' order AddDOCUMENTOSRow takes them. The table joins the set when first used.
Partial Public Class DS_EdiControl

    Public ReadOnly Property DOCUMENTOS() As DOCUMENTOSDataTable
        Get
            If Me.Tables.Contains("DOCUMENTOS") AndAlso Not TypeOf Me.Tables("DOCUMENTOS") Is DOCUMENTOSDataTable Then Me.Tables.Remove("DOCUMENTOS")
            If Not Me.Tables.Contains("DOCUMENTOS") Then Me.Tables.Add(New DOCUMENTOSDataTable)
            Return CType(Me.Tables("DOCUMENTOS"), DOCUMENTOSDataTable)
        End Get
    End Property

    Public Class DOCUMENTOSDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DOCUMENTOS")
            For Each columna As String In New String() {"FECHACREACION", "CODIGO", "NID", "NIDAUTOASIGNADO", "NIDEMPRESA", "NIDEMPRESA_PROCESO",
                                                        "NIDESTADO_PROCESO", "NIDUSUARIO", "NOMBRE_AUTOASIGNADO", "NOMBRE_EMPRESA", "NOMBRE_EMPRESA_ESTADO",
                                                        "NOMBRE_ESTADODOC", "NOMBRE_TIPODOCUMENTO", "NOMBRE_USUARIO", "TIPODOCUMENTO", "ESTADO",
                                                        "NIDROL_USUARIO", "NOMBRE_ROL_PROCESO"}
                Me.Columns.Add(columna, GetType(String))
            Next
        End Sub

        Public Function AddDOCUMENTOSRow(ByVal ParamArray pValores() As Object) As DataRow
            Return Me.Rows.Add(pValores)
        End Function
    End Class

End Class
