Imports System.Windows.Forms

Namespace VbTests.Documentos

    ''' <summary>
    ''' What each test of the planning, multiple-request and tray screens starts with (a fresh server, so a
    ''' voyage planned by one test does not stand in another's way): the shell fixture (backend
    ''' stand-in on a free port, the program's configuration pointed at it, a windows thread that answers
    ''' message boxes), the main window logged in through its own FrmLogin with the catalogs downloaded, a
    ''' signing certificate for the seed users in configuracionLocal.xml, and answers for the program's other
    ''' dialogs: the signing window (signs), the rejection reason (MotivoDeRechazo, or closed empty), the
    ''' catalog picker (double-clicks the row whose first column is the next Elegir value, else the first row)
    ''' and, once, any other modal window (Dialogo).
    ''' </summary>
    Public Class DocumentosFixture
        Implements IDisposable

        Public ReadOnly Shell As New VbTests.Shell.ShellFixture()
        Public Principal As VALMELIX.Principal
        Public MotivoDeRechazo As String = ""
        Public ReadOnly Elegir As New Queue(Of String)
        ''' <summary>What to do, once, with the next other modal window (an editor the screen opens).</summary>
        Public Dialogo As Action(Of Form)

        Private usuarioActual As String
        Private ReadOnly carpetasNuevas As New List(Of String)
        Private ReadOnly certificados As String = Path.Combine(Path.GetTempPath(), "docsA-firmas-" & Guid.NewGuid().ToString("N"))

        Public Sub New()
            Try
                ' The folders the program ships beside itself (the templates are in ORIGINAL).
                For Each carpeta As String In {"ORIGINAL", "FIRMADO"}
                    Dim ruta As String = Path.Combine(Application.StartupPath, carpeta)
                    If Not Directory.Exists(ruta) Then carpetasNuevas.Add(ruta)
                    Directory.CreateDirectory(ruta)
                Next
                Dim pki As New PkiServer.Pki(certificados)
                pki.Issue("firmante", "secreto")
                Dim local As String = Path.Combine(Application.StartupPath, "configuracionLocal.xml")
                Dim configuracion As New MdlGeneralesEX.DS_configuracionLocal
                configuracion.ReadXml(local)
                For Each usuario As String In {"admin", "maniobra", "agente", "naviera", "operador"}
                    configuracion.firmas.AddfirmasRow(usuario, Path.Combine(certificados, "firmante.p12"), MdlGeneralesEX.mdlGenerales.Encrypt("secreto", "<CLAVE_DESCIFRADO>", 128), "1", "", "", "")
                Next
                configuracion.WriteXml(local)
                Shell.EnUI(Sub()
                               ' The program's users work in Mexican Spanish: the tray reads its fixed dates day first
                               ' (documentoConsultasAvanzadas.4.vb, "15/07/2010").
                               System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")
                               Dim reloj As New Timer With {.Interval = 200}
                               AddHandler reloj.Tick, Sub() ResponderOtrosDialogos()
                               reloj.Start()
                           End Sub)
            Catch
                Shell.Dispose()
                Throw
            End Try
        End Sub

        ''' <summary>A test class's own set-up: if it fails, the fixture stops (xunit disposes no test class whose constructor threw).</summary>
        Public Sub Preparar(ByVal paso As Action)
            Try
                paso()
            Catch
                Dispose()
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' Starts the main window (its Load opens FrmLogin), logs in as the seed user (password: name + "123")
        ''' and downloads the catalogs as Utilerias > Catalogos does, unless that user is in already.
        ''' </summary>
        Public Sub Entrar(ByVal usuario As String)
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
                           login.TxtClave.Text = usuario & "123"
                           login.BtnEntrar.PerformClick()
                       End Sub)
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

        ''' <summary>Clicks the ribbon's item of the tool with that key and returns the window it opened.</summary>
        Public Function Herramienta(ByVal clave As String) As Form
            Dim abierta As Form = Nothing
            Shell.EnUI(Sub()
                           Dim antes As Form() = Principal.MdiChildren
                           Dim item As ToolStripItem = Items(Principal).FirstOrDefault(Function(i) TypeOf i.Tag Is Infragistics.Win.UltraWinToolbars.ToolBase AndAlso
                                                                                          CType(i.Tag, Infragistics.Win.UltraWinToolbars.ToolBase).Key = clave)
                           Assert.True(item IsNot Nothing AndAlso item.Enabled, "herramienta " & clave)
                           item.PerformClick()
                           abierta = Principal.MdiChildren.Except(antes).FirstOrDefault()
                       End Sub)
            Return abierta
        End Function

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

        ''' <summary>A private field of a screen (its document objects, its state).</summary>
        Public Shared Function Campo(ByVal objeto As Object, ByVal nombre As String) As Object
            Return objeto.GetType().GetField(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(objeto)
        End Function

        ''' <summary>The document as the server holds it now, read as the screens read it (clDocumento.consultar).</summary>
        Public Function Consultar(ByVal nid As String) As VALMELIX.clDocumento
            Dim d As New VALMELIX.clDocumento With {.nid = nid}
            Shell.EnUI(Sub() d.consultar())
            Return d
        End Function

        Private Sub ResponderOtrosDialogos()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not f.Visible OrElse f.IsDisposed OrElse f.GetType().Name.Contains("MessageBox") Then Continue For
                If TypeOf f Is MdlGeneralesEX.firmaGenerarFirma Then
                    CType(f.Controls.Find("tlbFirmar", True)(0), Button).PerformClick()
                    f.Close()
                ElseIf TypeOf f Is MdlGeneralesEX.documentoTexto AndAlso f.Modal Then
                    If MotivoDeRechazo <> "" Then
                        f.Controls.Find("txtTexto", True)(0).Text = MotivoDeRechazo
                        CType(f.Controls.Find("btnAceptar", True)(0), Button).PerformClick()
                    Else
                        f.Close()
                    End If
                ElseIf TypeOf f Is MdlGeneralesEX.ConsultaSeleccion AndAlso f.Modal Then
                    Elige(CType(f, MdlGeneralesEX.ConsultaSeleccion))
                ElseIf f.Modal AndAlso Dialogo IsNot Nothing Then
                    Dim accion As Action(Of Form) = Dialogo
                    Dialogo = Nothing
                    accion(f)
                End If
            Next
        End Sub

        ' As the user picks: the wanted row (else the first) made active, then the picker's double click.
        Private Sub Elige(ByVal f As MdlGeneralesEX.ConsultaSeleccion)
            Dim rejilla As Infragistics.Win.UltraWinGrid.UltraGrid = CType(f.Controls.Find("gridCatalogo", True)(0), Infragistics.Win.UltraWinGrid.UltraGrid)
            Dim valor As String = If(Elegir.Count > 0, Elegir.Dequeue(), Nothing)
            If rejilla.Rows.Count = 0 Then
                f.Close()
                Return
            End If
            rejilla.ActiveRow = rejilla.Rows(0)
            For i As Integer = 0 To rejilla.Rows.Count - 1
                If valor IsNot Nothing AndAlso CStr(rejilla.Rows(i).Cells(0).Value) = valor Then rejilla.ActiveRow = rejilla.Rows(i)
            Next
            f.GetType().GetMethod("gridCatalogo_DoubleClickRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {rejilla, Nothing})
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Try
                Shell.EnUI(Sub() If Principal IsNot Nothing Then Principal.Dispose())
            Catch
            End Try
            Shell.Dispose()
            For Each carpeta As String In carpetasNuevas
                Directory.Delete(carpeta, True)
            Next
            If Directory.Exists(certificados) Then Directory.Delete(certificados, True)
        End Sub
    End Class

    ''' <summary>The tests of this folder run one after another, each with a fixture of its own.</summary>
    <CollectionDefinition("Documentos", DisableParallelization:=True)>
    Public Class DocumentosCollection
    End Class

End Namespace
