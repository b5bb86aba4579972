''' <summary>
''' Binds BUQUESBindingSource to the BUQUES table of FPrincipal.DS_CATALOGOS once Init is called;
''' the toolbar button closes it.
''' </summary>
Public Class BuquesDetalle

    Public Sub Init()

        ' Until Init runs, the binding source has no data.
        BUQUESBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        BUQUESBindingSource.DataMember = "BUQUES"

    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

End Class
