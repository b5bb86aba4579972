''' <summary>
''' Shows a document's header data and the incidents recorded against it in a grid. Init must be
''' called first: it clears the controls, stores the document, fills the header fields, and then
''' queries the web service by the document's company, user and id. The returned incidents are
''' copied into a form-level dataset table, which the binding source exposes to the grid.
''' </summary>
Public Class documentoIncidencias

    ''' <summary>
    ''' The incidents table in this dataset is cleared on every query, so it only ever holds the
    ''' current document's rows.
    ''' </summary>
    Dim dsEdC As New DS_EdiControl
    Dim gobjDocumento As New clDocumento
    Public gstrMotivo As String = ""

    Public Sub Init(ByVal pObjDocumento As clDocumento)
        ' + Limpiar los controles
        Call limpiarControles(Me)

        ' Stored before mostrarDatos runs, because both it and consultarIncidencias read every
        ' value from this field.
        gobjDocumento = pObjDocumento

        Call mostrarDatos()
    End Sub

    Private Sub mostrarDatos()

        txtCodigo.Text = gobjDocumento.codigo
        dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
        txtEmisor.Text = gobjDocumento.nombre_usuario
        txtEstado.Text = gobjDocumento.nombre_estadodoc

        Call consultarIncidencias()

    End Sub

    Private Sub consultarIncidencias()

        Dim rgIncidencias() As WSEDIV2Control.Incidencias = Nothing
        Dim blnErrorConsulta As Boolean = False

        ' Runs only once. A thrown exception is caught, reported to the user and leaves
        ' rgIncidencias as Nothing without showing the "no incidents" message.
        For i As Integer = 1 To 1
            Try
                rgIncidencias = WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, gobjDocumento.nidusuario, gobjDocumento.nid)
                If Not rgIncidencias Is Nothing Then Exit For
            Catch ex As Exception
                rgIncidencias = Nothing
                blnErrorConsulta = True
                MsgBox("Error al consultar las incidencias del documento: " & ex.Message, MsgBoxStyle.Critical)
            End Try
        Next

        ' Cleared even after a failed query, so the grid shows nothing rather than rows left over
        ' from an earlier load.
        dsEdC.DOCUMENTO_INCIDENCIAS.Clear()

        If Not rgIncidencias Is Nothing Then
            For i As Integer = 0 To rgIncidencias.Length - 1
                ' Each incident becomes one row: three returned incidents give three rows. The
                ' form's own document id fills the fourth column, and an empty string fills the
                ' fifth.
                dsEdC.DOCUMENTO_INCIDENCIAS.AddDOCUMENTO_INCIDENCIASRow(rgIncidencias(i).NID, _
                                                                            rgIncidencias(i).DESCRIPCION, _
                                                                            rgIncidencias(i).FEMISION, _
                                                                            gobjDocumento.nid, _
                                                                            "", _
                                                                            rgIncidencias(i).NUSUARIO, _
                                                                            rgIncidencias(i).DESCINC, _
                                                                            rgIncidencias(i).EMISOR)
            Next
        ElseIf Not blnErrorConsulta Then
            MsgBox("No existen incidencias para este documento")
        End If

        ' Marks the added rows as unchanged, so the table holds no pending changes.
        dsEdC.AcceptChanges()
        DOCUMENTOINCIDENCIASBindingSource.DataSource = dsEdC.DOCUMENTO_INCIDENCIAS
        gridIncidencias.Visible = True

    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Close()
    End Sub

End Class
