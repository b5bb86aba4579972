Public NotInheritable Class SplashScreen1


    ''' <summary>
    ''' Load fills the Version label's designer text as a format pattern, so version 2.5 shows
    ''' "Versión 2.05".
    ''' </summary>
    Private Sub SplashScreen1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' Establecer el título de la aplicación, con formato según sea necesario.
        Dim ApplicationTitle As String
        ' An empty assembly title falls back to the assembly name.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = ApplicationTitle

        ' Inicializar toda la información de la pantalla de presentación dinámicamente 
        Me.Version.Text = System.String.Format(Me.Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Me.Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
