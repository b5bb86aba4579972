Imports System.Diagnostics
Imports System.Windows.Forms
Imports MdlGeneralesEX

Namespace VbTests.Aduana003

    ''' <summary>
    ''' What the tests of the customs screens 003 and 005 share: the backend stand-in (MdlGenerales'
    ''' Servidor, the session opened as the login opens it), the catalogs the screens read from
    ''' catalogos.xml and catalogos\ (written as ConsultaCatalogos writes them), a signing certificate
    ''' for the seed users in configuracionLocal.xml (the program's folder held as MdlGenerales' tests
    ''' hold it), and the answers to the windows the screens open: message boxes (their text is kept),
    ''' the signing window (signs) and the rejection reason (MotivoDeRechazo).
    ''' </summary>
    Public Class AduanaFixture
        Implements IDisposable

        Public ReadOnly Servidor As New VbTests.MdlGenerales.Servidor
        Public ReadOnly Mensajes As New List(Of String)
        Public MotivoDeRechazo As String = "Falta la factura"

        Private ReadOnly certificados As String = Path.Combine(Path.GetTempPath(), "aduana-firmas-" & Guid.NewGuid().ToString("N"))
        Private ReadOnly respaldos As New Dictionary(Of String, Byte())
        Private ReadOnly carpetasNuevas As New List(Of String)

        ''' <summary>The turn on the program's folder that MdlGenerales' EnLaCarpetaDelPrograma takes too.</summary>
        Private ReadOnly turno As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 47291)

        Public Sub New()
            Try
                Dim espera As Stopwatch = Stopwatch.StartNew()
                Do
                    Try
                        turno.Start()
                        Exit Do
                    Catch ex As System.Net.Sockets.SocketException When espera.Elapsed.TotalMinutes < 3
                        System.Threading.Thread.Sleep(200)
                    End Try
                Loop
                For Each carpeta As String In {"catalogos", "ORIGINAL", "FIRMADO"}
                    Dim ruta As String = Path.Combine(Application.StartupPath, carpeta)
                    If Not Directory.Exists(ruta) Then carpetasNuevas.Add(ruta)
                    Directory.CreateDirectory(ruta)
                Next
                Dim catalogos As New Catalogos
                catalogos.Tables("RECINTOS").Rows.Add("8", "RFNORTE", "Recinto Fiscal Norte", "8")
                catalogos.Tables("RECINTOS").Rows.Add("1", "API", "Administración Portuaria Valmelix", "1")
                Dim traspaleos As DataTable = catalogos.Tables.Add("TIPO_TRASPALEOS")
                For Each columna As String In {"NID", "DESCRIPCION", "CBAJA"}
                    traspaleos.Columns.Add(columna, GetType(String))
                Next
                traspaleos.Rows.Add("1", "CONTENEDOR A CONTENEDOR", "0")
                traspaleos.Rows.Add("2", "CONTENEDOR A CAMION", "0")
                catalogos.WriteXml(Respaldar("catalogos.xml"))
                Escribir(catalogos.Tables("RECINTOS"), "RECINTOS.xml")
                Escribir(traspaleos, "TIPO_TRASPALEOS.xml")

                Dim pki As New PkiServer.Pki(certificados)
                pki.Issue("firmante", "secreto")
                Dim local As String = Respaldar("configuracionLocal.xml")
                Dim configuracion As New DS_configuracionLocal
                For Each usuario As String In {"agente", "aduana"}
                    configuracion.firmas.AddfirmasRow(usuario, Path.Combine(certificados, "firmante.p12"), MdlGeneralesEX.mdlGenerales.Encrypt("secreto", "<CLAVE_DESCIFRADO>", 128), "1", "", "", "")
                Next
                configuracion.WriteXml(local)

                AddHandler Application.Idle, AddressOf Responder
            Catch
                Servidor.Dispose()
                Throw
            End Try
        End Sub

        ''' <summary>Opens the session as the seed user (agente: customs agent, company 4; aduana: customs, company 9).</summary>
        Public Sub Entrar(ByVal usuario As String)
            Servidor.Iniciar(usuario, usuario & "123")
            Mod_valmelix.PAR_ValidaUsuario.usuario = usuario
        End Sub

        ''' <summary>The messages shown since the last call.</summary>
        Public Function Vistos() As List(Of String)
            Dim lista As New List(Of String)(Mensajes)
            Mensajes.Clear()
            Return lista
        End Function

        ''' <summary>The document as the server holds it now.</summary>
        Public Function Consultar(ByVal nid As String) As WSEDIV2ControlEJB.ClsDocumento
            Dim cifrado As New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = MdlGeneralesEX.mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, nid)}
            Return Mod_valmelix.WS_WSEDIV2ControlEJB.DocumentoConsulta(CLng(nid), Mod_valmelix.PAR_ClsValidaUsuario, cifrado)
        End Function

        Private Sub Escribir(ByVal tabla As DataTable, ByVal nombre As String)
            tabla.WriteXml(Respaldar(Path.Combine("catalogos", nombre)), XmlWriteMode.WriteSchema)
        End Sub

        ''' <summary>Keeps the program's file as it was, to put it back on Dispose.</summary>
        Private Function Respaldar(ByVal nombre As String) As String
            Dim ruta As String = Path.Combine(Application.StartupPath, nombre)
            respaldos(ruta) = If(File.Exists(ruta), File.ReadAllBytes(ruta), Nothing)
            Return ruta
        End Function

        Private Sub Responder(ByVal sender As Object, ByVal e As EventArgs)
            For Each forma As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not forma.Visible OrElse forma.IsDisposed Then Continue For
                If forma.GetType().Name.Contains("MessageBox") Then
                    Dim campo = forma.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Mensajes.Add(If(campo IsNot Nothing, CStr(campo.GetValue(forma)), forma.Text))
                    Dim botones = VbTests.Aduana003.AduanaFixture.Controles(forma).OfType(Of Button)().ToList()
                    Dim boton As Button = If(botones.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes), botones.FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK))
                    If boton IsNot Nothing Then boton.PerformClick() Else forma.Close()
                ElseIf TypeOf forma Is firmaGenerarFirma Then
                    CType(forma.Controls.Find("tlbFirmar", True)(0), Button).PerformClick()
                    forma.Close()
                ElseIf TypeOf forma Is documentoTexto AndAlso forma.Modal Then
                    forma.Controls.Find("txtTexto", True)(0).Text = MotivoDeRechazo
                    CType(forma.Controls.Find("btnAceptar", True)(0), Button).PerformClick()
                End If
            Next
        End Sub

        Public Shared Function Controles(ByVal padre As Control) As IEnumerable(Of Control)
            Return padre.Controls.Cast(Of Control)().SelectMany(Function(c) New Control() {c}.Concat(Controles(c)))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            RemoveHandler Application.Idle, AddressOf Responder
            For Each forma As Form In Application.OpenForms.Cast(Of Form)().ToList()
                forma.Dispose()
            Next
            For Each par In respaldos
                If par.Value Is Nothing Then File.Delete(par.Key) Else File.WriteAllBytes(par.Key, par.Value)
            Next
            For Each carpeta As String In carpetasNuevas
                Directory.Delete(carpeta, True)
            Next
            If Directory.Exists(certificados) Then Directory.Delete(certificados, True)
            turno.Stop()
            Servidor.Dispose()
        End Sub
    End Class

    <CollectionDefinition("Aduana")>
    Public Class AduanaCollection
        Implements ICollectionFixture(Of AduanaFixture)
    End Class

End Namespace
