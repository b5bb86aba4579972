''' <summary>
''' The about box: the program's title, version, copyright and description from the assembly
''' (My.Application.Info), as SplashScreen1 shows them.
''' </summary>
Public Class Acercade

    Public Sub Init()
        If My.Application.Info.Title <> "" Then
            lblTitulo.Text = My.Application.Info.Title
        Else
            lblTitulo.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = "Acerca de " & lblTitulo.Text
        lblVersion.Text = "Versión " & My.Application.Info.Version.ToString
        lblCopyright.Text = My.Application.Info.Copyright
        lblDescripcion.Text = My.Application.Info.Description
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.Close()
    End Sub

End Class
