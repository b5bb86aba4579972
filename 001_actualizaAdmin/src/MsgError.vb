''' <summary>
''' Shows a message modally with a beep; its Cancel button closes the dialog but reports OK as the
''' result.
''' </summary>
Public Class MsgError

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Shadows Sub ShowDialog(ByVal Mensaje As String)
        Label1.Text = Mensaje
        Beep()
        MyBase.ShowDialog()
    End Sub
End Class
