Imports System.Xml.Linq
Imports System.Windows.Forms

Namespace VbTests.Shell

    ''' <summary>
    ''' What the shell tests share: the backend stand-in started on a free local port with its own data
    ''' folder (seeded from its seed file), VALMELIX's configuration files written where the program reads
    ''' them (Application.StartupPath) pointing at that port, the seed's first active user, one thread for
    ''' the windows, and the answer to the program's message boxes. Everything is put back on Dispose.
    ''' </summary>
    Public Class ShellFixture
        Implements IDisposable

        Public ReadOnly Puerto As Integer
        Public ReadOnly Usuario As String
        Public ReadOnly Clave As String
        Public ReadOnly Permisos As String()
        Public ReadOnly Mensajes As New List(Of String)

        Private ReadOnly datos As String
        Private ReadOnly servidor As Process
        Private ReadOnly respaldo As New Dictionary(Of String, Byte())
        Private ReadOnly hiloUI As System.Threading.Thread
        Private ReadOnly trabajos As New System.Collections.Concurrent.BlockingCollection(Of Action)

        Public Sub New()
            Dim exe As String = BuscarArriba(Path.Combine("stubs", "Backend", "bin", "Debug", "Backend.exe"))
            datos = Path.Combine(Path.GetTempPath(), "valmelix-shell-" & Guid.NewGuid().ToString("N"))
            Dim l As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
            l.Start()
            Puerto = CType(l.LocalEndpoint, System.Net.IPEndPoint).Port
            l.Stop()
            servidor = Process.Start(New ProcessStartInfo("mono", """" & exe & """ --port " & Puerto & " --data """ & datos & """") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Try
                Dim errores As New System.Threading.Thread(Sub() servidor.StandardError.ReadToEnd()) With {.IsBackground = True}
                errores.Start()
                Dim linea As String = servidor.StandardOutput.ReadLine()
                If linea Is Nothing OrElse Not linea.StartsWith("listening on") Then
                    Throw New InvalidOperationException("the backend stand-in did not start")
                End If
                Dim salida As New System.Threading.Thread(Sub() servidor.StandardOutput.ReadToEnd()) With {.IsBackground = True}
                salida.Start()

                ' The active user with the fewest permissions, so that some ribbon tools stay disabled.
                Dim u As XElement = XDocument.Load(Path.Combine(datos, "datos.xml")).Root.Element("usuarios").Elements() _
                    .Where(Function(x) CStr(x.Attribute("activo")) <> "0" AndAlso CStr(x.Attribute("permisos")) <> "") _
                    .OrderBy(Function(x) CStr(x.Attribute("permisos")).Split(" "c).Length).First()
                Usuario = CStr(u.Attribute("usuario"))
                Clave = CStr(u.Attribute("password"))
                Permisos = CStr(u.Attribute("permisos")).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)

                ' The program's own files (copied beside the tests with VALMELIX) pointed at this server.
                For Each nombre As String In {"configuracion.xml", "configuracionLocal.xml", "catalogos.xml"}
                    Dim destino As String = Path.Combine(Application.StartupPath, nombre)
                    If File.Exists(destino) Then respaldo(destino) = File.ReadAllBytes(destino) Else respaldo(destino) = Nothing
                    File.WriteAllText(destino, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nombre)).Replace("127.0.0.1:18080", "127.0.0.1:" & Puerto))
                Next
                Dim carpeta As String = Path.Combine(Application.StartupPath, "catalogos")
                respaldo(carpeta) = If(Directory.Exists(carpeta), New Byte() {}, Nothing)

                hiloUI = New System.Threading.Thread(AddressOf BucleUI) With {.IsBackground = True}
                hiloUI.SetApartmentState(System.Threading.ApartmentState.STA)
                hiloUI.Start()
            Catch
                Dispose()
                Throw
            End Try
        End Sub

        Private Shared Function BuscarArriba(ByVal relativo As String) As String
            Dim d As DirectoryInfo = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            While d IsNot Nothing
                If File.Exists(Path.Combine(d.FullName, relativo)) Then Return Path.Combine(d.FullName, relativo)
                d = d.Parent
            End While
            Throw New FileNotFoundException(relativo)
        End Function

        Private Sub BucleUI()
            ' The program's users work in Mexican Spanish (the README starts it with LANG=es_MX.UTF-8): the tray
            ' reads its fixed dates day first (documentoConsultasAvanzadas.4.vb, "15/07/2010").
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-MX")
            ' Answers the program's message boxes: records the text and presses Yes (or OK).
            Dim reloj As New Timer With {.Interval = 200}
            AddHandler reloj.Tick, Sub() ResponderDialogos()
            reloj.Start()
            For Each trabajo As Action In trabajos.GetConsumingEnumerable()
                trabajo()
            Next
        End Sub

        Private Sub ResponderDialogos()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not f.GetType().Name.Contains("MessageBox") Then Continue For
                Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                SyncLock Mensajes
                    Mensajes.Add(If(campo IsNot Nothing, CStr(campo.GetValue(f)), f.Text))
                End SyncLock
                Dim botones = Controles(f).OfType(Of Button)().ToList()
                Dim boton As Button = If(botones.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes"),
                                         botones.FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text.Replace("&", "") = "OK"))
                If boton IsNot Nothing Then boton.PerformClick() Else f.Close()
            Next
        End Sub

        Public Shared Function Controles(ByVal padre As Control) As IEnumerable(Of Control)
            Return padre.Controls.Cast(Of Control)().SelectMany(Function(c) New Control() {c}.Concat(Controles(c)))
        End Function

        ''' <summary>Runs the step on the windows' thread, lets the windows process their messages, and waits for it.</summary>
        Public Sub EnUI(ByVal paso As Action)
            Dim listo As New System.Threading.ManualResetEventSlim()
            Dim fallo As Exception = Nothing
            trabajos.Add(Sub()
                             Try
                                 paso()
                                 For i As Integer = 1 To 10
                                     Application.DoEvents()
                                 Next
                             Catch ex As Exception
                                 fallo = ex
                             End Try
                             listo.Set()
                         End Sub)
            If Not listo.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException()
            If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            trabajos.CompleteAdding()
            Try
                servidor.Kill()
                servidor.WaitForExit(10000)
            Catch
            End Try
            For Each par In respaldo
                If par.Key.EndsWith(".xml") Then
                    If par.Value Is Nothing Then File.Delete(par.Key) Else File.WriteAllBytes(par.Key, par.Value)
                ElseIf par.Value Is Nothing AndAlso Directory.Exists(par.Key) Then
                    Directory.Delete(par.Key, True)
                End If
            Next
            Try
                Directory.Delete(datos, True)
            Catch
            End Try
        End Sub
    End Class

    <CollectionDefinition("Shell")>
    Public Class ShellCollection
        Implements ICollectionFixture(Of ShellFixture)
    End Class

End Namespace
