Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms
Imports MdlGeneralesEX

Namespace VbTests.MdlGenerales

    ''' <summary>
    ''' The backend stand-in on a free local port with a data folder of its own, the library's
    ''' services pointed at it and the session opened as the seed's administrator (as the login does).
    ''' </summary>
    Public Class Servidor
        Implements IDisposable

        Public ReadOnly Datos As String = Path.Combine(Path.GetTempPath(), "mdlgenerales-" & Guid.NewGuid().ToString("N"))
        Public ReadOnly Url As String
        Private ReadOnly proceso As Process

        Public Sub New()
            Dim sonda As New TcpListener(IPAddress.Loopback, 0)
            sonda.Start()
            Dim puerto As Integer = CType(sonda.LocalEndpoint, IPEndPoint).Port
            sonda.Stop()
            Url = "http://127.0.0.1:" & puerto & "/"
            Dim exe As String = BuscarBackend()
            Dim mono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
            proceso = New Process()
            proceso.StartInfo = New ProcessStartInfo(If(mono, "mono", exe), If(mono, """" & exe & """ ", "") & "--port " & puerto & " --data """ & Datos & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            Dim listo As New ManualResetEvent(False)
            AddHandler proceso.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.StartsWith("listening") Then listo.Set()
            proceso.Start()
            proceso.BeginOutputReadLine()
            Try
                If Not listo.WaitOne(60000) Then Throw New InvalidOperationException("el servidor no inició")
                Mod_valmelix.WS_WSEDIV2Control.Url = Url & "EdiControl"
                Mod_valmelix.WS_WSEDIV2ControlEJB.Url = Url & "ControlEJB"
                Mod_valmelix.WS_WSEDIV2Catalogos.Url = Url & "EdiCatalogos"
                Mod_valmelix.WS_WSEDIV2CatalogosEJB.Url = Url & "CatalogosEJB"
                Iniciar("admin", "admin123")
            Catch
                Dispose()
                Throw
            End Try
        End Sub

        ''' <summary>The login's steps: ValidaUsuarios with the encoded name and password, then the decoded user.</summary>
        Public Sub Iniciar(ByVal usuario As String, ByVal clave As String)
            Dim respuesta As Object = Mod_valmelix.WS_WSEDIV2Control.ValidaUsuarios(MdlGeneralesEX.mdlGenerales.Encriptado(usuario, ""), MdlGeneralesEX.mdlGenerales.Encriptado(clave, ""))
            Mod_valmelix.PAR_ValidaUsuario = CType(MdlGeneralesEX.mdlGenerales.DesEncriptaClaseValidaUsuario(respuesta, ""), WSEDIV2Control.ValidaUsuario)
            Mod_valmelix.PAR_DatosUsuario = Mod_valmelix.PAR_ValidaUsuario
            Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
            Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
            Mod_valmelix.PAR_ControlMensajes = New clControlMensajes().ActualizaControlMensajes()
        End Sub

        Private Shared Function BuscarBackend() As String
            Dim carpeta As String = Path.GetDirectoryName(GetType(Servidor).Assembly.Location)
            Do While carpeta IsNot Nothing
                Dim exe As String = Path.Combine(carpeta, "stubs", "Backend", "bin", "Debug", "Backend.exe")
                If File.Exists(exe) Then Return exe
                carpeta = Path.GetDirectoryName(carpeta)
            Loop
            Throw New FileNotFoundException("Backend.exe")
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If Not proceso.HasExited Then proceso.Kill()
            proceso.WaitForExit()
            If Directory.Exists(Datos) Then Directory.Delete(Datos, True)
        End Sub
    End Class

    ''' <summary>Drives the library's modal windows from the test: runs an action on them once shown.</summary>
    Public Module Ventanas

        ''' <summary>
        ''' Runs pLlamada, which opens a modal T of the library, and pAccion on that T (which must close
        ''' it) once the message loop idles with it shown. Only a T opened by pLlamada counts, not one that
        ''' another test left open. An exception of pAccion closes the window and is thrown again after
        ''' pLlamada returns: thrown through Mono's modal loop it would leave the other windows disabled
        ''' and make every later ShowDialog return at once. The handler never outlives the call.
        ''' </summary>
        Public Sub AlMostrarse(Of T As Form)(ByVal pAccion As Action(Of T), ByVal pLlamada As Action)
            Dim previas As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
            Dim fallo As Exception = Nothing
            Dim manejador As EventHandler = Nothing
            manejador = Sub(s, e)
                            For Each forma As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                If TypeOf forma Is T AndAlso forma.Visible AndAlso Not previas.Contains(forma) Then
                                    RemoveHandler Application.Idle, manejador
                                    Try
                                        pAccion(CType(forma, T))
                                    Catch ex As Exception
                                        fallo = ex
                                        forma.Close()
                                    End Try
                                    Return
                                End If
                            Next
                        End Sub
            AddHandler Application.Idle, manejador
            Try
                pLlamada()
            Finally
                RemoveHandler Application.Idle, manejador
            End Try
            If fallo IsNot Nothing Then System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fallo).Throw()
        End Sub

        ''' <summary>
        ''' Runs pPrueba with the working folder of the library (Application.StartupPath) holding the files
        ''' given, and removes them after. Under Mono that folder is the test runner's own, which every run
        ''' on the machine shares: a run holds it through a local port (let go by the system even when the
        ''' run is killed), so two runs never write catalogos.xml or ORIGINAL\ETQ-000001.xml at once. Other
        ''' suites' fixtures take the same turn for all their tests, so it may take minutes to come.
        ''' </summary>
        Public Sub EnLaCarpetaDelPrograma(ByVal pArchivos As String(), ByVal pPrueba As Action)
            Dim turno As New TcpListener(IPAddress.Loopback, PuertoDeLaCarpeta())
            Dim espera As Stopwatch = Stopwatch.StartNew()
            Do
                Try
                    turno.Start()
                    Exit Do
                Catch ex As SocketException When espera.Elapsed.TotalMinutes < 10
                    Thread.Sleep(200)
                End Try
            Loop
            Dim respaldos As New Dictionary(Of String, Byte())
            Dim carpetas As New List(Of String)
            For Each nombre As String In pArchivos
                Dim ruta As String = Path.Combine(Application.StartupPath, nombre)
                If File.Exists(ruta) Then respaldos(ruta) = File.ReadAllBytes(ruta)
                If Directory.Exists(ruta) Then carpetas.Add(ruta)
            Next
            Try
                pPrueba()
            Finally
                For Each nombre As String In pArchivos
                    Dim ruta As String = Path.Combine(Application.StartupPath, nombre)
                    If respaldos.ContainsKey(ruta) Then
                        File.WriteAllBytes(ruta, respaldos(ruta))
                    ElseIf File.Exists(ruta) Then
                        File.Delete(ruta)
                    ElseIf Directory.Exists(ruta) AndAlso Not carpetas.Contains(ruta) Then
                        Directory.Delete(ruta, True)
                    End If
                Next
                turno.Stop()
            End Try
        End Sub

        ''' <summary>
        ''' The local port that stands for the program's folder (47291 to 48290, by its path): runs from
        ''' one folder take turns on it, runs from folders of their own (build.sh copies the runner) do not.
        ''' </summary>
        Public Function PuertoDeLaCarpeta() As Integer
            Return 47291 + Application.StartupPath.Aggregate(0, Function(h As Integer, c As Char) (h * 31 + AscW(c)) And &HFFFF) Mod 1000
        End Function

    End Module

End Namespace
