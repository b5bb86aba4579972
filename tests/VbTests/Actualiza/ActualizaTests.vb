Imports System.Diagnostics
Imports System.Reflection
Imports System.Reflection.Emit
Imports ICSharpCode.SharpZipLib.Zip

Namespace VbTests.Actualiza

    ''' <summary>
    ''' The two updaters run as programs (mono, under Xvfb) in a folder of their own against the backend
    ''' stand-in, which serves the zip under /files/. The VALMELIX.exe they start is a throwaway program that, through a
    ''' DLL beside it (Arranque.dll), writes iniciado.txt in its working directory: it runs only when started from its folder.
    ''' </summary>
    Public Class ActualizaTests
        Implements IDisposable

        Private ReadOnly salida As String = Path.GetDirectoryName(GetType(ActualizaTests).Assembly.Location)
        Private ReadOnly carpeta As String = Path.Combine(Path.GetTempPath(), "actualiza-" & Guid.NewGuid().ToString("N"))
        Private ReadOnly datos As String = Path.Combine(carpeta, "datos")
        Private ReadOnly programa As String = Path.Combine(carpeta, "programa")
        Private backend As Process
        Private base As String

        Public Sub New()
            Directory.CreateDirectory(programa)
            Directory.CreateDirectory(Path.Combine(datos, "files"))
            Dim l As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
            l.Start()
            Dim puerto As Integer = CType(l.LocalEndpoint, System.Net.IPEndPoint).Port
            l.Stop()
            Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(salida, "Backend.exe") & """ --port " & puerto & " --data """ & datos & """")
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            backend = Process.Start(psi)
            Try
                Assert.StartsWith("listening on", backend.StandardOutput.ReadLine())
            Catch
                If Not backend.HasExited Then backend.Kill()
                Throw
            End Try
            base = "http://127.0.0.1:" & puerto & "/"
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If Not backend.HasExited Then backend.Kill()
            backend.WaitForExit()
            Try
                Directory.Delete(carpeta, True)
            Catch
            End Try
        End Sub

        ''' <summary>Writes into the folder Arranque.dll, whose Marcar writes iniciado.txt, and VALMELIX.exe, whose Main calls it.</summary>
        Private Shared Sub EscribirValmelix(ByVal destino As String)
            Dim arranque As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName("Arranque"), AssemblyBuilderAccess.Save, destino)
            Dim lt As TypeBuilder = arranque.DefineDynamicModule("Arranque", "Arranque.dll").DefineType("Arranque", TypeAttributes.Public)
            Dim il As ILGenerator = lt.DefineMethod("Marcar", MethodAttributes.Public Or MethodAttributes.Static, Nothing, Type.EmptyTypes).GetILGenerator()
            il.Emit(OpCodes.Ldstr, "iniciado.txt")
            il.Emit(OpCodes.Ldstr, "si")
            il.Emit(OpCodes.Call, GetType(File).GetMethod("WriteAllText", {GetType(String), GetType(String)}))
            il.Emit(OpCodes.Ret)
            Dim marcar As MethodInfo = lt.CreateType().GetMethod("Marcar")
            arranque.Save("Arranque.dll")
            Dim ab As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName("VALMELIX"), AssemblyBuilderAccess.Save, destino)
            Dim tb As TypeBuilder = ab.DefineDynamicModule("VALMELIX", "VALMELIX.exe").DefineType("Programa", TypeAttributes.Public)
            Dim main As MethodBuilder = tb.DefineMethod("Main", MethodAttributes.Public Or MethodAttributes.Static, Nothing, Type.EmptyTypes)
            il = main.GetILGenerator()
            il.Emit(OpCodes.Call, marcar)
            il.Emit(OpCodes.Ret)
            tb.CreateType()
            ab.SetEntryPoint(main, PEFileKinds.ConsoleApplication)
            ab.Save("VALMELIX.exe")
        End Sub

        ''' <summary>Serves a zip holding a new VALMELIX.exe and nuevo.txt ("nuevo") as files/nombre; returns the new exe's bytes.</summary>
        Private Function ServirZip(ByVal nombre As String) As Byte()
            Dim contenido As String = Path.Combine(carpeta, "zip-" & nombre)
            Directory.CreateDirectory(contenido)
            EscribirValmelix(contenido)
            File.WriteAllText(Path.Combine(contenido, "nuevo.txt"), "nuevo")
            Call New FastZip().CreateZip(Path.Combine(datos, "files", nombre), contenido, False, "")
            Return File.ReadAllBytes(Path.Combine(contenido, "VALMELIX.exe"))
        End Function

        ''' <summary>Runs the program with mono in the folder as its working directory and waits for it to end by itself.</summary>
        Private Sub Ejecutar(ByVal exe As String)
            Dim psi As New ProcessStartInfo("mono", """" & exe & """")
            psi.UseShellExecute = False
            psi.WorkingDirectory = programa
            psi.EnvironmentVariables("MONO_IOMAP") = "all"
            Using p As Process = Process.Start(psi)
                If Not p.WaitForExit(90000) Then
                    p.Kill()
                    Assert.Fail(Path.GetFileName(exe) & " did not end within 90 s")
                End If
            End Using
        End Sub

        ''' <summary>Waits up to 30 s for the VALMELIX.exe that the updater started to write iniciado.txt through its DLL.</summary>
        Private Sub EsperarInicio()
            Dim limite As Date = Date.Now.AddSeconds(30)
            Do Until File.Exists(Path.Combine(programa, "iniciado.txt")) OrElse Date.Now > limite
                Threading.Thread.Sleep(200)
            Loop
            Assert.True(File.Exists(Path.Combine(programa, "iniciado.txt")), "VALMELIX.exe was not started from its folder")
        End Sub

        Private Sub EscribirConfiguracion(ByVal tiposervicio As String, ByVal Optional masTablas As String = "")
            File.WriteAllText(Path.Combine(programa, "configuracion.xml"),
                "<DS_configuracion xmlns=""http://tempuri.org/DS_configuracion.xsd""><actualizaciones>" &
                "<tiposervicio>" & tiposervicio & "</tiposervicio>" &
                "<ubicacionExterna>" & base & "files/VALMELIX-EXTERNO.zip</ubicacionExterna>" &
                "<ubicacionInterna>" & base & "files/VALMELIX-INTERNO.zip</ubicacionInterna>" &
                "<requiereActualizarCatalogos>0</requiereActualizarCatalogos></actualizaciones>" & masTablas & "</DS_configuracion>")
        End Sub

        <Fact>
        Public Sub Actualiza_ReemplazaVALMELIXConElZipServido()
            Dim nuevo As Byte() = ServirZip("VALMELIX-INTERNO.zip")
            File.WriteAllText(Path.Combine(programa, "VALMELIX.exe"), "old")
            EscribirConfiguracion("I")

            Ejecutar(Path.Combine(salida, "actualiza.exe"))

            Assert.Equal(nuevo, File.ReadAllBytes(Path.Combine(programa, "VALMELIX.exe")))
            Assert.Equal("nuevo", File.ReadAllText(Path.Combine(programa, "nuevo.txt")))
            Assert.False(File.Exists(Path.Combine(programa, "VALMELIX-INTERNO.zip")))
            EsperarInicio()
        End Sub

        <Fact>
        Public Sub Actualiza_TipoExterno_TomaElZipExterno()
            Dim nuevo As Byte() = ServirZip("VALMELIX-EXTERNO.zip")
            File.WriteAllText(Path.Combine(programa, "VALMELIX.exe"), "old")
            EscribirConfiguracion("E")

            Ejecutar(Path.Combine(salida, "actualiza.exe"))

            Assert.Equal(nuevo, File.ReadAllBytes(Path.Combine(programa, "VALMELIX.exe")))
            Assert.False(File.Exists(Path.Combine(programa, "VALMELIX-EXTERNO.zip")))
        End Sub

        <Fact>
        Public Sub ActualizaAdmin_ReescribeLaConfiguracionYReemplazaArchivosDelZip()
            ServirZip("paquete.zip")
            EscribirValmelix(programa)
            File.WriteAllText(Path.Combine(programa, "nuevo.txt"), "viejo")
            ' Run as users do: from a folder that holds the DLLs it needs.
            For Each f As String In Directory.GetFiles(salida, "*.dll").Select(AddressOf Path.GetFileName).Concat({"actualizaAdmin.exe"})
                File.Copy(Path.Combine(salida, f), Path.Combine(programa, f))
            Next
            EscribirConfiguracion("I",
                "<wsurl><url>" & base & "Configuracion</url><nombre>CONFIGURACION</nombre><tipo>I</tipo></wsurl>" &
                "<descargas><url>" & base & "files/paquete.zip</url></descargas>")

            Ejecutar(Path.Combine(programa, "actualizaAdmin.exe"))

            ' The service's own answer, through the program's web reference.
            Dim ws As New Global.actualizaAdmin.WebReference.ConfiguracionEJBWebServiceService()
            ws.Url = base & "Configuracion"
            Dim respuesta As Global.actualizaAdmin.WebReference.ClsConfiguracion = ws.queryConfiguracionPortipo("I")
            Dim ds As New Global.actualizaAdmin.DS_configuracion()
            ds.ReadXml(Path.Combine(programa, "configuracion.xml"))
            Assert.Equal(respuesta.configuracionWsurlList.Select(Function(w) w.servicio & "=" & w.url),
                         ds.wsurl.Select().Select(Function(w) CStr(w("nombre")) & "=" & CStr(w("url"))))
            Assert.Equal(respuesta.configuracionWidgetsList.Select(Function(w) w.widget), ds.widgets.Select().Select(Function(w) CStr(w("widget"))))
            Assert.Equal(respuesta.actualizador.ToString(), ds.actualizaciones.Rows.Cast(Of DataRow)().Single()("actualizador").ToString())
            Assert.Equal(base & "files/paquete.zip", ds.descargas.Rows.Cast(Of DataRow)().Single()("url").ToString())

            Assert.Equal("nuevo", File.ReadAllText(Path.Combine(programa, "nuevo.txt")))
            Assert.False(File.Exists(Path.Combine(programa, "paquete.zip")))
            EsperarInicio()
        End Sub

        ''' <summary>A package that its server sends chunked, with no length, is written and unzipped as well.</summary>
        <Fact>
        Public Sub ActualizaAdmin_DescargaUnPaqueteSinLongitud()
            ServirZip("paquete.zip")
            Dim paquete As Byte() = File.ReadAllBytes(Path.Combine(datos, "files", "paquete.zip"))
            Dim l As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
            l.Start()
            Dim url As String = "http://127.0.0.1:" & CType(l.LocalEndpoint, System.Net.IPEndPoint).Port & "/"
            l.Stop()
            Dim servidor As New System.Net.HttpListener
            servidor.Prefixes.Add(url)
            servidor.Start()
            servidor.BeginGetContext(Sub(r)
                                         Dim respuesta As System.Net.HttpListenerResponse = servidor.EndGetContext(r).Response
                                         respuesta.SendChunked = True
                                         respuesta.OutputStream.Write(paquete, 0, paquete.Length)
                                         respuesta.Close()
                                     End Sub, Nothing)
            EscribirValmelix(programa)
            File.WriteAllText(Path.Combine(programa, "nuevo.txt"), "viejo")
            For Each f As String In Directory.GetFiles(salida, "*.dll").Select(AddressOf Path.GetFileName).Concat({"actualizaAdmin.exe"})
                File.Copy(Path.Combine(salida, f), Path.Combine(programa, f))
            Next
            EscribirConfiguracion("I",
                "<wsurl><url>" & base & "Configuracion</url><nombre>CONFIGURACION</nombre><tipo>I</tipo></wsurl>" &
                "<descargas><url>" & url & "paquete.zip</url></descargas>")

            Try
                Ejecutar(Path.Combine(programa, "actualizaAdmin.exe"))
            Finally
                servidor.Close()
            End Try

            Assert.Equal("nuevo", File.ReadAllText(Path.Combine(programa, "nuevo.txt")))
            EsperarInicio()
        End Sub

    End Class

End Namespace
