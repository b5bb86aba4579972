' Handles input events on a partial form. It fills vessel fields from catalog searches, shows
' either the land or the sea supply panel, keeps the end date equal to the start date, and checks
' the entered quantity against the entered capacity, so capacity must be set before the quantity
' check applies.
Imports MdlGeneralesEX.mdlGenerales
Partial Public Class documentoAduanaMultSuministro
    Inherits MdlGeneralesEX.DefaultForm

    Private Sub btnBuscarDocumento_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDocumento.Click
        Dim mLista As New Collection

        ' The catalog search returns a 1-based Collection that replaces the empty one created
        ' above: item 1 is the id and item 2 the name. A Nothing or empty result leaves the fields
        ' untouched.
        mLista = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If mLista IsNot Nothing AndAlso mLista.Count > 0 Then

            txtNidBuque.Text = mLista(1)
            txtBuque.Text = mLista(2)

            ' The voyage lookup runs only after the vessel id box is filled; focus then moves to
            ' capacity.
            buscarViajesPorBuque()
            txtCapacidad.Focus()
        End If
    End Sub

    Private Sub cmbSuministro_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSuministro.ValueChanged
        ' Only the exact texts "Terrestre" and "Maritima" change visibility. Any other value
        ' leaves both panels as they were.
        If cmbSuministro.Text = "Terrestre" Then
            grupBuqueSuministra.Visible = False
            UcVehiculos1.Visible = True
        End If
        If cmbSuministro.Text = "Maritima" Then
            grupBuqueSuministra.Visible = True
            UcVehiculos1.Visible = False
        End If
    End Sub

    Private Sub btnBuscarSuministra_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarSuministra.Click
        Dim mLista As New Collection

        mLista = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If mLista IsNot Nothing AndAlso mLista.Count > 0 Then

            txtNidBuqueSuministra.Text = mLista(1)
            txtBuqueSuministra.Text = mLista(2)
        End If
    End Sub

    Private Sub fechaInicio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fechaInicio.ValueChanged
        ' Every change to the start date overwrites the end date, so the end date has to be set
        ' after the start date.
        fechaFin.Value = fechaInicio.Value
    End Sub

    Private Sub txtCapacidad_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtCapacidad_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCapacidad.BeforeEnterEditMode
        ' Selecting all text on entering edit mode, or on click, lets a typed value replace the
        ' old one instead of being inserted into it.
        txtCapacidad.SelectAll()
    End Sub

    Private Sub txtCantidad_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCantidad.MouseClick
        txtCantidad.SelectAll()
    End Sub

    Private Sub txtCapacidad_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCapacidad.MouseClick
        txtCapacidad.SelectAll()
    End Sub

    Private Sub txtCantidad_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCantidad.BeforeEnterEditMode
        txtCantidad.SelectAll()
    End Sub

    Private Sub txtCantidad_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.AfterExitEditMode
        ' The check applies only when capacity is above zero; with capacity 0, any quantity
        ' passes. For example, capacity 500 and quantity 600 shows the message and returns focus,
        ' while 500 passes because equal is allowed. The entered value is left unchanged.
        If txtCapacidad.Value > 0 Then
            If txtCantidad.Value > txtCapacidad.Value Then
                MessageBox.Show("La cantidad debe ser menor ò igual a la capacidad...")
                txtCantidad.Focus()
                txtCantidad.SelectAll()
            End If
        End If
    End Sub
End Class
