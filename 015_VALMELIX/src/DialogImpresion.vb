''' <summary>
''' Wraps a Crystal Reports viewer in a dialog whose OK and Cancel buttons report the user's choice
''' through DialogResult; the viewer refreshes when loaded, so its report source must be set before
''' the dialog is shown.
''' </summary>
Public Class DialogImpresion

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before closing so that a caller using ShowDialog can tell acceptance from
        ' cancellation.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogImpresion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Renders whatever report source the caller assigned before showing; the designer assigns
        ' none.
        CrystalReportViewer1.RefreshReport()

    End Sub
End Class
