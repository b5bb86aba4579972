Imports System.Windows.Forms

Namespace VbTests.Pagos

    ''' <summary>
    ''' What the payment, vessel-statistics and schedule tests share: the shell fixture (backend stand-in on a
    ''' free port, the program's configuration pointed at it, a windows thread that answers message boxes), the
    ''' main window logged in as a seed user, and the ribbon's tools pressed as a user presses them.
    ''' </summary>
    Public Class PagosFixture
        Implements IDisposable

        Public ReadOnly Shell As New VbTests.Shell.ShellFixture()
        Public Principal As VALMELIX.Principal
        ''' <summary>What to do with the next modal window of the program that is not a message box (run once).</summary>
        Public Dialogo As Action(Of Form)
        Private usuarioActual As String = ""

        ' The payment intention keeps its billing clients in clientes.xml beside the program: put back as it was.
        Private ReadOnly clientes As String = Path.Combine(Application.StartupPath, "clientes.xml")
        Private ReadOnly clientesAntes As Byte() = If(File.Exists(Path.Combine(Application.StartupPath, "clientes.xml")), File.ReadAllBytes(Path.Combine(Application.StartupPath, "clientes.xml")), Nothing)

        Public Sub New()
            Try
                Shell.EnUI(Sub()
                               Dim reloj As New Timer With {.Interval = 200}
                               AddHandler reloj.Tick, Sub()
                                                          If Dialogo Is Nothing Then Return
                                                          Dim d As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso Not x.GetType().Name.Contains("MessageBox"))
                                                          If d Is Nothing Then Return
                                                          Dim accion As Action(Of Form) = Dialogo
                                                          Dialogo = Nothing
                                                          accion(d)
                                                      End Sub
                               reloj.Start()
                           End Sub)
            Catch
                Shell.Dispose()
                Throw
            End Try
        End Sub

        ''' <summary>Starts the main window (its Load opens FrmLogin), logs in and downloads the catalogs, unless that user is in already.</summary>
        Public Sub Entrar(ByVal usuario As String, ByVal clave As String)
            If usuario = usuarioActual Then Return
            Shell.EnUI(Sub()
                           If Principal IsNot Nothing Then Principal.Dispose()
                           VALMELIX.Mod_valmelix.PAR_ValidaUsuario = New VALMELIX.WSEDIV2Control.ValidaUsuario
                           VALMELIX.Mod_valmelix.PfLogin = Nothing
                           Principal = New VALMELIX.Principal
                           Principal.Show()
                       End Sub)
            Shell.EnUI(Sub()
                           Dim login As VALMELIX.FrmLogin = VALMELIX.Mod_valmelix.PfLogin
                           login.txtusuario.Text = usuario
                           login.TxtClave.Text = clave
                           login.BtnEntrar.PerformClick()
                       End Sub)
            ' The catalogs the screens look names up in, downloaded as Utilerias > Catalogos does.
            Shell.EnUI(Sub()
                           Dim cat As New VALMELIX.ConsultaCatalogos
                           cat.MdiParent = Principal
                           cat.Init("menu")
                           cat.Show()
                           cat.btnActualizar2.PerformClick()
                           cat.Close()
                       End Sub)
            usuarioActual = usuario
            Mensajes()
        End Sub

        ''' <summary>Clicks the ribbon's item of the tool with that key.</summary>
        Public Sub Herramienta(ByVal clave As String)
            Shell.EnUI(Sub()
                           Dim item As ToolStripItem = Items(Principal).FirstOrDefault(Function(i) TypeOf i.Tag Is Infragistics.Win.UltraWinToolbars.ToolBase AndAlso
                                                                                          CType(i.Tag, Infragistics.Win.UltraWinToolbars.ToolBase).Key = clave)
                           Assert.True(item IsNot Nothing AndAlso item.Enabled, "herramienta " & clave)
                           item.PerformClick()
                       End Sub)
        End Sub

        Private Shared Function Items(ByVal padre As Control) As IEnumerable(Of ToolStripItem)
            Return VbTests.Shell.ShellFixture.Controles(padre).OfType(Of ToolStrip)().SelectMany(Function(t) Todos(t.Items))
        End Function

        Private Shared Function Todos(ByVal lista As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
            Return lista.Cast(Of ToolStripItem)().SelectMany(Function(i) New ToolStripItem() {i}.Concat(
                If(TypeOf i Is ToolStripDropDownItem, Todos(CType(i, ToolStripDropDownItem).DropDownItems), Enumerable.Empty(Of ToolStripItem)())))
        End Function

        ''' <summary>The message boxes shown since the last call.</summary>
        Public Function Mensajes() As List(Of String)
            SyncLock Shell.Mensajes
                Dim l As New List(Of String)(Shell.Mensajes)
                Shell.Mensajes.Clear()
                Return l
            End SyncLock
        End Function

        Public Shared Function Campo(ByVal objeto As Object, ByVal nombre As String) As Object
            Return objeto.GetType().GetField(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objeto)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Try
                Shell.EnUI(Sub() If Principal IsNot Nothing Then Principal.Dispose())
            Catch
            End Try
            Shell.Dispose()
            If clientesAntes Is Nothing Then
                If File.Exists(clientes) Then File.Delete(clientes)
            Else
                File.WriteAllBytes(clientes, clientesAntes)
            End If
        End Sub
    End Class

    <CollectionDefinition("Pagos")>
    Public Class PagosCollection
        Implements ICollectionFixture(Of PagosFixture)
    End Class

End Namespace
