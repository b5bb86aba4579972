' Handles buttons and fields on a form. Two lookups copy values from a catalog search into text
' boxes, and two numeric boxes select their contents on edit. The voyage box is checked against a
' web service when it loses focus, and both voyage and ship name are cleared when the box is empty
' or the check fails.
Imports MdlGeneralesEX

Partial Public Class documentoAduanaSellos
    Inherits MdlGeneralesEX.DefaultForm

#Region "Botones"

    Private Sub btnBuscarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDocumento.Click

        Dim arrDatos As New Collection
        ' The returned Collection is 1-based: item 1 fills the document id box and item 2 the
        ' document code.
        arrDatos = busquedaEnCatalogo("EJBDocumentos", "WS", gTipoDocumento, cmbTipoMovimiento.Value, "DS_EDICONTROL", "B", "", Nothing, True, Nothing)
        ' A Nothing result leaves the boxes unchanged with no message. Only an empty collection
        ' reports that no documents exist.
        If Not arrDatos Is Nothing Then
            If arrDatos.Count > 0 Then
                txtCodigoDocumentoEntrada.Text = arrDatos.Item(2)
                txtNidDocEntrada.Text = arrDatos.Item(1)
            Else
                MsgBox("No existen Documentos de Entrada")
            End If
        End If
    End Sub

    Private Sub btnBuscarViajePorBuque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViajePorBuque.Click
        Dim arrDatos As New Collection
        arrDatos = busquedaEnCatalogo("BUQUESPROGRAMADOS_ATRACADOS", "WS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not arrDatos Is Nothing Then
            ' Items 1 and 3 become voyage and ship name. Unlike the document search, an empty
            ' result here changes nothing and shows no message.
            If arrDatos.Count > 0 Then
                txtViaje.Text = arrDatos.Item(1)
                txtNombreBuque.Text = arrDatos.Item(3)
            End If
        End If
    End Sub

#End Region

#Region "Formateos Numéricos"

    Private Sub txtCantidad_BeforeEnterEditMode(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCantidad.BeforeEnterEditMode
        ' Selecting everything on entry lets typing replace the old number instead of inserting
        ' into it.
        txtCantidad.SelectAll()
    End Sub

    Private Sub txtPeso_BeforeEnterEditMode(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPeso.BeforeEnterEditMode
        txtPeso.SelectAll()
    End Sub

#End Region

#Region "Validación Viajes"
    Private Sub txtViaje_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtViaje.LostFocus
        Dim arrBuques() As WSEDIV2Catalogos.Programados
        If txtViaje.Text = "" Then
            txtViaje.Text = ""
            txtNombreBuque.Text = ""
        Else
            ' Only the first returned entry's ship name is used, so any further matches are
            ' ignored.
            arrBuques = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(txtViaje.Value.ToString, "")
            If Not arrBuques Is Nothing Then
                txtNombreBuque.Value = arrBuques(0).nombuque
            Else
                MessageBox.Show("El viaje capturado es incorrecto, verifiquelo en las consultas " & vbLf & "de programación o histórico de buques", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtViaje.Text = ""
                txtNombreBuque.Text = ""
            End If
        End If
    End Sub


#End Region

End Class
