Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace VbTests.Documentos2

    ''' <summary>
    ''' What the document-screen tests share: the shell fixture (backend stand-in on a free port, the program's
    ''' configuration pointed at it, a windows thread that answers message boxes), the main window logged in
    ''' as a seed user of a company other than the port authority, and answers for the program's own dialogs
    ''' (the rejection reason) queued by the tests.
    ''' </summary>
    Public Class DocumentosFixture
        Implements IDisposable

        Public ReadOnly Shell As New VbTests.Shell.ShellFixture()
        Public Principal As VALMELIX.Principal
        ''' <summary>Text to type in the next dialog that asks for a rejection reason ("" = close it empty).</summary>
        Public MotivoDeRechazo As String = ""

        Public Sub New()
            Shell.EnUI(Sub()
                           Dim reloj As New Timer With {.Interval = 200}
                           AddHandler reloj.Tick, Sub() ResponderOtrosDialogos()
                           reloj.Start()
                       End Sub)
        End Sub

        ''' <summary>The seed user (login, password) that holds the permission and is not of company 1.</summary>
        Public Function UsuarioConPermiso(ByVal permiso As String) As String()
            Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            While Not File.Exists(Path.Combine(d.FullName, "stubs", "Backend", "seed.xml"))
                d = d.Parent
            End While
            Dim u As XElement = XDocument.Load(Path.Combine(d.FullName, "stubs", "Backend", "seed.xml")).Root.Element("usuarios").Elements() _
                .First(Function(x) CStr(x.Attribute("empresa")) <> "1" AndAlso CStr(x.Attribute("permisos")).Split(" "c).Contains(permiso))
            Return {CStr(u.Attribute("usuario")), CStr(u.Attribute("password"))}
        End Function

        ''' <summary>Starts the main window (its Load opens FrmLogin) and logs in as the user.</summary>
        Public Sub Entrar(ByVal usuario() As String)
            Shell.EnUI(Sub()
                           If Principal IsNot Nothing Then Principal.Dispose()
                           VALMELIX.Mod_valmelix.PAR_ValidaUsuario = New VALMELIX.WSEDIV2Control.ValidaUsuario
                           VALMELIX.Mod_valmelix.PfLogin = Nothing
                           Principal = New VALMELIX.Principal
                           Principal.Show()
                       End Sub)
            Shell.EnUI(Sub()
                           Dim login As VALMELIX.FrmLogin = VALMELIX.Mod_valmelix.PfLogin
                           login.txtusuario.Text = usuario(0)
                           login.TxtClave.Text = usuario(1)
                           login.BtnEntrar.PerformClick()
                       End Sub)
        End Sub

        ''' <summary>The message boxes shown since the last call.</summary>
        Public Function Mensajes() As List(Of String)
            SyncLock Shell.Mensajes
                Dim l As New List(Of String)(Shell.Mensajes)
                Shell.Mensajes.Clear()
                Return l
            End SyncLock
        End Function

        ' A modal window of the program that is not a message box and has a text box and an accept button is
        ' the rejection-reason dialog: it gets MotivoDeRechazo, or is closed when that is empty.
        Private Sub ResponderOtrosDialogos()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not f.Modal OrElse f.GetType().Name.Contains("MessageBox") Then Continue For
                Dim textos = VbTests.Shell.ShellFixture.Controles(f).OfType(Of TextBoxBase)().Where(Function(t) t.Enabled AndAlso Not t.ReadOnly).ToList()
                Dim botones = VbTests.Shell.ShellFixture.Controles(f).OfType(Of ButtonBase)().Where(Function(b) b.Enabled).ToList()
                If MotivoDeRechazo <> "" AndAlso textos.Count > 0 Then
                    textos(0).Text = MotivoDeRechazo
                    Dim aceptar = botones.FirstOrDefault(Function(b) b.Text.ToUpper().Contains("ACEPTAR") OrElse b.Text.ToUpper().Contains("OK"))
                    If aceptar IsNot Nothing Then aceptar.PerformClick() Else f.Close()
                Else
                    f.Close()
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Try
                Shell.EnUI(Sub() If Principal IsNot Nothing Then Principal.Dispose())
            Catch
            End Try
            Shell.Dispose()
        End Sub
    End Class

    <CollectionDefinition("Documentos2")>
    Public Class DocumentosCollection
        Implements ICollectionFixture(Of DocumentosFixture)
    End Class

End Namespace
