Imports System.IO
Imports System.Net
Imports System.Web
Imports System.Threading
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.GZip
''' <summary>
''' Updates an installed client application from its startup folder and shows progress in the form's
''' status bar and RichTextBox1. On load, actualizando clears actualiza.log, makes sure a registry
''' key exists, reads the first actualizaciones row of configuracion.xml into fields and hands them
''' to clActualizacion on a new thread. ProcesoActualizacion then stops the Launcher and VALMELIX
''' processes, empties Downloads and reloads configuracion.xml. It points the web service at the
''' CONFIGURACION URL, refreshes the configuration, downloads every url in the descargas table,
''' unzips each archive over the installed files, deletes the zips, restarts VALMELIX.exe and ends
''' the updater. All steps share ds, the web-service client actulizador, strTipoServicio and the
''' proxy built by GetProxy, and progress is written with Log, which FileSystemWatcher1 echoes to
''' RichTextBox1.
''' </summary>
Public Class frmActualizador
    ''' <summary>
    ''' Shared across every instance of the form; ProcesoActualizacion sets it to True as soon as
    ''' the first download starts.
    ''' </summary>
    Private Shared Descargue As Boolean = False
    ''' <summary>
    ''' Configuration loaded from configuracion.xml by both actualizando and ProcesoActualizacion;
    ''' Reconfiguracion replaces several of its tables and writes it back to the same file.
    ''' </summary>
    Public ds As DS_configuracion = New DS_configuracion()
    Public pTiposervicio As String = String.Empty
    'wgUbicacion = Ubicacion Interna por defecto, url externa
    Public gUbicacionExterna As String = String.Empty
    'wgUbicacionInterna : Ubicación local de la red
    Public gUbicacionInterna As String = String.Empty
    ''' <summary>
    ''' Keeps the newest message at the top: the whole log is read, the message is put in front of
    ''' it and the file is rewritten, so each call costs time in proportion to the file's size. When
    ''' the read fails (for example, no log yet), str stays Nothing and the file gets only the new
    ''' line; a failed write is ignored.
    ''' </summary>
    Private Sub Log(ByVal ss As String)
        Dim str As String
        Try
            str = IO.File.ReadAllText(Application.StartupPath & "\actualiza.log")
        Catch ex As Exception
        End Try
        ' Example: with "A" already in the file, Log("B") leaves "B", a newline, then "A".
        str = ss & vbNewLine & str
        Try
            System.IO.File.WriteAllText(Application.StartupPath & "\actualiza.log", str)
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Simple pair of a source path and a destination path.
    ''' </summary>
    Public Structure FileCopy
        Public Sub New(ByVal source As String, ByVal dest As String)
            Me.Source = source
            Me.Destination = dest
        End Sub

        Public Source As String
        Public Destination As String
    End Structure
    ''' <summary>
    ''' Builds the chain CLSID\{GUID}\TypeLib\CLSID under HKEY_CLASSES_ROOT one level at a time,
    ''' creating only the levels that are missing. The value is written only when the last subkey is
    ''' newly created, so an existing value is never overwritten. Writing there needs administrator
    ''' rights; any failure is logged and loading goes on.
    ''' </summary>
    Private Sub RegistroModificar()
        Try

            If My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True) Is Nothing Then
                My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).CreateSubKey("{223EED47-568B-4254-8952-993D058FF4AD}")
            End If

            If My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True).OpenSubKey("TypeLib", True) Is Nothing Then
                My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True).CreateSubKey("TypeLib")
            End If

            ' The last OpenSubKey opens read-only and is used only to test whether the key exists.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True).OpenSubKey("TypeLib", True).OpenSubKey("CLSID") Is Nothing Then
                My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True).OpenSubKey("TypeLib", True).CreateSubKey("CLSID").SetValue("CLSID", "YOUR_LICENSE_KEY")
            End If
        Catch ex As Exception
            Log("No se pudo Afectar registro códigos de barra no se imprimiran:" & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Asks the web service for the configuration of the service type stored in row 0 of
    ''' actualizaciones, then rebuilds the local tables from the reply and saves them. When the
    ''' service returns Nothing, ds is left as it was and the result is still True. False comes only
    ''' from an exception, such as an empty actualizaciones table or a failed call.
    ''' </summary>
    Private Function Reconfiguracion() As Boolean

        Try
            Dim actualizaciones As DataRow()


            Dim ubicacionExterna As String = ""
            Dim ubicacionInterna As String = ""
            Dim requiereActualizarCatalogos As String = ""
            Dim size_requiereActualizarCatalogos As String = ""
            Dim DLLactualizacionInterna As String = ""
            actualizaciones = ds.actualizaciones.Select

            ubicacionExterna = actualizaciones(0).Item("ubicacionExterna")
            ubicacionInterna = actualizaciones(0).Item("ubicacionInterna")
            requiereActualizarCatalogos = actualizaciones(0).Item("requiereActualizarCatalogos")
            ' Replaces the default "I" with the stored service type; the value is both the query
            ' key and the third column of each new wsurl row.
            strTipoServicio = actualizaciones(0).Item("tiposervicio")
            actulizador.Proxy = GetProxy()
            ' Requests send their body without first waiting for an HTTP 100-Continue reply.
            ServicePointManager.Expect100Continue = False
            lstObjConfiguracion = actulizador.queryConfiguracionPortipo(strTipoServicio) ''Llamar al WS para obtener la configuración


            If (Not (lstObjConfiguracion) Is Nothing) Then

                ds.actualizaciones.Clear()
                ' The rebuilt row keeps the old external and internal locations; its remaining
                ' columns come from the service reply, converted to strings.
                ds.actualizaciones.AddactualizacionesRow(strTipoServicio, ubicacionExterna, ubicacionInterna, lstObjConfiguracion.requiereActualizar.ToString, lstObjConfiguracion.validarfiel.ToString, lstObjConfiguracion.validareconomia.ToString, lstObjConfiguracion.actualizador.ToString)

                ' Each list replaces its table only when the reply contains it, so a missing list
                ' leaves that table's old rows in place.
                If (Not (lstObjConfiguracion.configuracionWidgetsList) Is Nothing) Then
                    ds.widgets.Clear()
                    For i As Decimal = 0 To lstObjConfiguracion.configuracionWidgetsList.Length - 1
                        ds.widgets.AddwidgetsRow(lstObjConfiguracion.configuracionWidgetsList(i).id, lstObjConfiguracion.configuracionWidgetsList(i).widget)
                    Next
                End If

                If (Not (lstObjConfiguracion.configuracionWsurlList) Is Nothing) Then
                    ds.wsurl.Clear()
                    For i As Decimal = 0 To lstObjConfiguracion.configuracionWsurlList.Length - 1
                        ds.wsurl.AddwsurlRow(lstObjConfiguracion.configuracionWsurlList(i).url, lstObjConfiguracion.configuracionWsurlList(i).servicio, strTipoServicio)
                    Next
                End If

                If (Not (lstObjConfiguracion.configuracionTipoFirmaList) Is Nothing) Then
                    ds.TipoFirma.Clear()
                    ' Committing after the clear and after each add leaves TipoFirma with no
                    ' pending row changes.
                    ds.TipoFirma.AcceptChanges()
                    For i As Decimal = 0 To lstObjConfiguracion.configuracionTipoFirmaList.Length - 1
                        ds.TipoFirma.AddTipoFirmaRow(lstObjConfiguracion.configuracionTipoFirmaList(i).nid.ToString, lstObjConfiguracion.configuracionTipoFirmaList(i).tipofirma)
                        ds.TipoFirma.AcceptChanges()
                    Next
                End If
                ds.AcceptChanges()



                ' IgnoreSchema writes data only; the typed DS_configuracion supplies the schema
                ' when the file is read back.
                ds.WriteXml(Application.StartupPath + "\configuracion.xml", XmlWriteMode.IgnoreSchema)
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Scans the wsurl rows for NOMBRE equal to "CONFIGURACION" (exact, case-sensitive match) and
    ''' points actulizador at that row's URL. If several rows match, the last one wins. If none
    ''' match, the client keeps the Url it already had.
    ''' </summary>
    Private Sub AsignacionURL()
        Try
            Dim wsurArray = ds.wsurl.Select
            If (wsurArray IsNot Nothing) Then
                If (wsurArray.Length > 0) Then
                    For i As Decimal = 0 To wsurArray.Length - 1
                        If (wsurArray(i)("NOMBRE").Equals("CONFIGURACION")) Then
                            actulizador.Url = wsurArray(i)("URL").ToString
                            Log("Asignar URL:" & wsurArray(i)("URL").ToString)
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            Log("Error al Asignar URL:" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the whole update in a fixed order. Nothing after the final End statement runs, because
    ''' End stops the updater as soon as VALMELIX.exe has been launched. An exception anywhere in
    ''' the main block shows one message box, and the remaining steps are skipped.
    ''' </summary>
    Public Sub ProcesoActualizacion(ByVal pTipo As String, ByVal pUbicacionExterna As String, ByVal pUbicacionInterna As String)
        Dim strResultado = String.Empty

        Dim actualizaciones As DataRow()

        Dim ubicacionExterna As String = ""
        Dim ubicacionInterna As String = ""
        Dim requiereActualizarCatalogos As String = ""
        Dim size_requiereActualizarCatalogos As String = ""
        Dim DLLactualizacionInterna As String = ""
        Try
            ' This first attempt ignores errors; the second call inside the main block aborts the
            ' update if a process can't be killed.
            MatarProceso()
        Catch ex As Exception

        End Try
        Try
            My.Application.DoEvents()
            Log("Iniciando Descarga....")
            My.Application.DoEvents()
            Log("Baja de Proceso VALMELIX....")
            My.Application.DoEvents()
            MatarProceso()
            My.Application.DoEvents()
            Log("Baja de Proceso Realizada....")
            My.Application.DoEvents()
            Log("Inicia Proceso de Descarga....")
            My.Application.DoEvents()

            My.Application.DoEvents()
            Log("Termina Proceso de Descarga....")
            My.Application.DoEvents()
            Log("Inicia Proceso de Actualización....")
            My.Application.DoEvents()
            Log("Eliminando Actualización....")
            My.Application.DoEvents()

            Log("Acutalización Eliminada....")
            My.Application.DoEvents()
            Log("Inicia descompresión....")
            My.Application.DoEvents()
            ' Downloads must exist, because ClearDownloads lists it without a guard and would
            ' otherwise throw.
            If Not IO.Directory.Exists(Application.StartupPath & "\" & "Downloads") Then
                IO.Directory.CreateDirectory(Application.StartupPath & "\" & "Downloads\")
            End If
            ClearDownloads()
            ds.ReadXml(Application.StartupPath + "\configuracion.xml")
            actualizaciones = ds.actualizaciones.Select

            ubicacionExterna = actualizaciones(0).Item("ubicacionExterna")
            ubicacionInterna = actualizaciones(0).Item("ubicacionInterna")
            requiereActualizarCatalogos = actualizaciones(0).Item("requiereActualizarCatalogos")
            strTipoServicio = actualizaciones(0).Item("tiposervicio")
            ServicePointManager.Expect100Continue = False
            ' The URL and the proxy are set before Reconfiguracion so that its service call uses
            ' them.
            AsignacionURL()

            actulizador.Proxy = GetProxy()
            ' The result is ignored: if the refresh fails, the tables from configuracion.xml stay
            ' and the downloads still run.
            Reconfiguracion()

            ' Reconfiguracion never touches descargas, so this list is exactly what
            ' configuracion.xml holds.
            Dim lstActualizaciones As DataRow() = ds.descargas.Select
            Dim pDescarga As DataRow

            Dim pCounter As Integer

            pCounter = 1
            For Each pDescarga In lstActualizaciones
                Descargue = True

                Log("Descargando " & pCounter.ToString & " de " & lstActualizaciones.Length)
                Log("Descarga de " & pDescarga("url").ToString)

                My.Application.DoEvents()
                ' DownloadFile saves into the startup folder, not Downloads. It shows its own
                ' errors, so a failed file does not stop the loop.
                DownloadFile(pDescarga("url").ToString)
                pCounter = pCounter + 1

            Next
            ' Extraction runs on every .zip in the startup folder, including any left there from
            ' earlier runs.
            UnzipAll()
            ' The zips are deleted whether or not their extraction succeeded.
            ClearZips()
            Log("Termina descompresión....")
            My.Application.DoEvents()
            Log("Intercambio de Archivo....")
            My.Application.DoEvents()
            Log("Termina Proceso de Actualización....")
            My.Application.DoEvents()
            Try
                ' A failure to start the program is ignored.
                Shell(IO.Path.Combine(Application.StartupPath, "VALMELIX.exe"), AppWinStyle.NormalFocus)
            Catch ex As Exception

            End Try


            End


        Catch ex As Exception
            MessageBox.Show("Problemas con la descarga de la Actualización: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves each top-level file from Downloads into the startup folder. An existing target is
    ''' deleted first through BorrarArchivo, the file is copied with overwrite, and the source is
    ''' then deleted. The first error stops the remaining files and shows a message. Listing the
    ''' folder happens outside the Try, so a missing Downloads folder throws to the caller.
    ''' </summary>
    Private Sub CopyAll()

        Dim lstFiles() As String
        Dim FileSource As String
        lstFiles = IO.Directory.GetFiles(Application.StartupPath & "\Downloads", "*.*", IO.SearchOption.TopDirectoryOnly)
        FileSource = ""
        Try
            For iCounter As Integer = 0 To lstFiles.Length - 1
                FileSource = lstFiles(iCounter)

                If IO.File.Exists(Application.StartupPath & "\" & System.IO.Path.GetFileName(FileSource)) Then BorrarArchivo(Application.StartupPath & "\" & System.IO.Path.GetFileName(FileSource))
                System.IO.File.Copy(FileSource, Application.StartupPath & "\" & System.IO.Path.GetFileName(FileSource), True)
                BorrarArchivo(FileSource)

            Next
        Catch ex As Exception
            MsgBox("Error al copiar, no se pudo copiar: " & FileSource & vbCrLf & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' For each zip in the startup folder, deletes the DLL with the same base name before
    ''' extracting. Example: C:\App\Foo.zip first removes C:\App\Foo.dll; File.Delete does not throw
    ''' when that DLL does not exist. An error shows a message and the loop moves on to the next
    ''' zip, and "Descompreso" is logged either way.
    ''' </summary>
    Private Sub UnzipAll()

        Dim lstFiles() As String
        Dim FileSource As String
        lstFiles = IO.Directory.GetFiles(Application.StartupPath & "\", "*.zip", IO.SearchOption.TopDirectoryOnly)
        FileSource = ""
        For iCounter As Integer = 0 To lstFiles.Length - 1
            FileSource = lstFiles(iCounter)
            Try
                Log("Baja dll:" & FileSource.Substring(0, FileSource.LastIndexOf(".")) & ".dll")
                IO.File.Delete(FileSource.Substring(0, FileSource.LastIndexOf(".")) & ".dll")
                Log("Comenzando a descomprimir a:" & FileSource)
                Unzip4(FileSource, Application.StartupPath & "\")
            Catch ex As Exception
                MsgBox("Error al descomprimir, no se pudo descomprimir: " & FileSource & vbCrLf & ex.Message)
            End Try
            Log("Descompreso a :" & FileSource)
        Next
    End Sub

    ''' <summary>
    ''' Deletes every top-level file in Downloads. Each failure is both logged and shown, and the
    ''' remaining files are still tried. The caller must create the folder first.
    ''' </summary>
    Private Sub ClearDownloads()
        Dim lstFiles() As String
        Dim FileSource As String
        Dim FileDestination As String
        lstFiles = IO.Directory.GetFiles(Application.StartupPath & "\Downloads", "*.*", IO.SearchOption.TopDirectoryOnly)
        FileSource = ""
        Log("Comenzando a Limpiar {ClearDownloads}")
        For iCounter As Integer = 0 To lstFiles.Length - 1
            FileSource = lstFiles(iCounter)
            Try
                IO.File.Delete(FileSource)
            Catch ex As Exception
                Log("Error al Limpiar el directorio no se pudo eliminar: " & FileSource & vbCrLf & ex.Message)
                MsgBox("Error al Limpiar el directorio no se pudo eliminar: " & FileSource & vbCrLf & ex.Message)
            End Try
        Next
        Log("Limpieza Finalizada {ClearDownloads}")
    End Sub

    ''' <summary>
    ''' Deletes every .zip directly in the startup folder, reporting each failure the same way
    ''' ClearDownloads does.
    ''' </summary>
    Private Sub ClearZips()
        Dim lstFiles() As String
        Dim FileSource As String
        Dim FileDestination As String
        lstFiles = IO.Directory.GetFiles(Application.StartupPath & "\", "*.zip", IO.SearchOption.TopDirectoryOnly)
        FileSource = ""
        Log("Comenzando a Limpiar {ClearZips}")
        For iCounter As Integer = 0 To lstFiles.Length - 1
            FileSource = lstFiles(iCounter)
            Try
                IO.File.Delete(FileSource)
            Catch ex As Exception
                Log("Error al Limpiar el directorio no se pudo eliminar: " & FileSource & vbCrLf & ex.Message)
                MsgBox("Error al Limpiar el directorio no se pudo eliminar: " & FileSource & vbCrLf & ex.Message)
            End Try
        Next
        Log("Limpieza Finalizada {ClearZips}")
    End Sub

    ''' <summary>
    ''' Chooses the external location when pTipo, trimmed, is exactly "E", and the internal one
    ''' otherwise. The file name is the text after the last "/": "x/y/upd.zip" gives "upd.zip", and
    ''' a location with no "/" is used whole. A file with that name already in the startup folder is
    ''' kept and nothing is downloaded.
    ''' </summary>
    Public Sub DescargarArchivo(ByVal pTipo As String, ByVal pUbicacionExterna As String, ByVal pUbicacionInterna As String)
        Dim pUbicacion As String = String.Empty
        Dim pfileName As String = String.Empty
        Try
            My.Application.DoEvents()
            Dim Client As New WebClient
            If (pTipo.Trim.Equals("E")) Then
                pUbicacion = pUbicacionExterna
            Else
                pUbicacion = pUbicacionInterna
            End If

            My.Application.DoEvents()

            pfileName = pUbicacion.Substring(pUbicacion.LastIndexOf("/") + 1)

            If Not IO.File.Exists(Application.StartupPath & "\" & pfileName) Then
                Client.DownloadFile(pUbicacion, Application.StartupPath & "\" & pfileName)
            End If
            My.Application.DoEvents()

        Catch ex As System.Net.HttpListenerException
            ' HttpListenerException is only written to the console; any other error also shows a
            ' message box.
            Console.WriteLine("Problemas con la descarga " & pUbicacion & " - " & ex.Message)
        Catch exx As Exception
            Console.WriteLine("Problemas con la descarga " & pUbicacion & " - " & exx.Message)
            MessageBox.Show(exx.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Kills every running process named Launcher or VALMELIX. A Kill that fails, for example when
    ''' access is denied or the process has already exited, throws to the caller.
    ''' </summary>
    Public Sub MatarProceso()
        Dim pProcess As Process

        Dim lstProcess As Process()
        lstProcess = System.Diagnostics.Process.GetProcessesByName("Launcher")

        For Each pProcess In lstProcess
            If pProcess.ProcessName = "Launcher" Then pProcess.Kill()
        Next

        lstProcess = System.Diagnostics.Process.GetProcessesByName("VALMELIX")
        pProcess = New Process()

        For Each pProcess In lstProcess
            If pProcess.ProcessName = "VALMELIX" Then pProcess.Kill()

        Next

    End Sub

    ''' <summary>
    ''' Extracts every entry of the zip under UnzipToFolder and replaces existing files without
    ''' asking, because Overwrite.Always is used with no confirm delegate. The final True restores
    ''' each entry's file time. Errors appear in a message box and are not rethrown, so callers
    ''' carry on as if extraction worked.
    ''' </summary>
    Public Sub Unzip4(ByVal zipFile As String, ByVal UnzipToFolder As String)
        Try

            Dim fz As New ICSharpCode.SharpZipLib.Zip.FastZip
            fz.ExtractZip(zipFile, UnzipToFolder, FastZip.Overwrite.Always, Nothing, "", "", True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Deletes through the late-bound COM Scripting.FileSystemObject. Returns "1" when the file is
    ''' missing or was deleted, and "0" after an error. A message containing CTL_E_PERMISSIONDENIED
    ''' opens the MsgError dialog asking for an administrator account; any other error shows a plain
    ''' MsgBox.
    ''' </summary>
    Public Function BorrarArchivo(ByVal Archivo As String) As String
        Try
            Dim ObjfsoVar = CreateObject("Scripting.FileSystemObject")
            If File.Exists(Archivo) = True Then
                ObjfsoVar.deleteFile(Archivo)
            End If
            Return "1"
        Catch ex As Exception
            Dim pMensaje As New MsgError
            If ex.Message.IndexOf("CTL_E_PERMISSIONDENIED") > -1 Then
                pMensaje.ShowDialog("Error de Permisos Ejecute el programa con una cuenta de administrador, y como Administrador")
            Else
                MsgBox(ex.Message)
            End If

            Return "0"
        End Try
    End Function
    ''' <summary>
    ''' Runs on the UI thread, so an exception from actualizando, such as a missing
    ''' configuracion.xml, surfaces from Load.
    ''' </summary>
    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        actualizando()


    End Sub
    ''' <summary>
    ''' Deleting the old log first means the text shown for this run starts empty. The first row of
    ''' actualizaciones must exist, or row(0) throws before the thread starts.
    ''' </summary>
    Private Sub actualizando()
        If File.Exists(Application.StartupPath & "\actualiza.log") Then
            Try
                System.IO.File.Delete(Application.StartupPath & "\actualiza.log")
            Catch ex As Exception

            End Try
        End If
        ' Watching the startup folder lets each write to actualiza.log refresh RichTextBox1.
        FileSystemWatcher1.Path = Application.StartupPath
        'Si el registro no existe lo crea y lo modifica
        RegistroModificar()
        ServicePointManager.Expect100Continue = False
        Me.TopLevel = True
        My.Application.DoEvents()


        ds.ReadXml(Application.StartupPath & "\" & "configuracion.xml")

        Dim row As DataRow()
        Dim fila As DataRow
        row = ds.actualizaciones.Select

        ' Se actualiza desde la Ubicacion leida
        'desde el archivo de configuracion.xml
        fila = row(0)

        ' ToString turns a DBNull column into an empty string instead of throwing.
        pTiposervicio = fila("tiposervicio").ToString

        'wgUbicacion = Ubicacion Interna por defecto, url externa
        gUbicacionExterna = fila("ubicacionExterna").ToString

        'wgUbicacionInterna : Ubicación local de la red
        gUbicacionInterna = fila("ubicacionInterna").ToString

        My.Application.DoEvents()
        ' Se inician los Hilos para controlar
        'barra y actualizar los catalogos
        Hilos_Actualizacion()
        UltraStatusBar1.Text = "En Proceso de Actualización...."
        My.Application.DoEvents()

    End Sub
    ' Proceso de actualización minimo
    Public Sub Hilos_Actualizacion()

        ' Copies the current field values into a new clActualizacion and runs its almacenarArchivo
        ' on a separate thread, so Load returns while that work goes on. Later changes to the
        ' form's fields do not reach the copy. A new Thread is a foreground thread, so it keeps
        ' the process alive until it finishes.
        Dim clsActual As New clActualizacion
        clsActual.pTipo = pTiposervicio
        clsActual.ubicacionExterna = gUbicacionExterna
        clsActual.ubicacionInterna = gUbicacionInterna
        Dim oThread As New Thread(AddressOf clsActual.almacenarArchivo)
        oThread.Start()

    End Sub
    ''' <summary>
    ''' Web-service client shared by AsignacionURL, Reconfiguracion and ProcesoActualizacion; its
    ''' Url and Proxy are set before each query.
    ''' </summary>
    Public actulizador As New WebReference.ConfiguracionEJBWebServiceService
    Public strTipoServicio As String = "I"
    ''' <summary>
    ''' Last configuration returned by the service; Nothing until Reconfiguracion succeeds.
    ''' </summary>
    Public lstObjConfiguracion As WebReference.ClsConfiguracion
    ''' <summary>
    ''' Downloads url through the configured proxy into memory, then writes the bytes to the startup
    ''' folder under the last segment of the URL. Returns "0" on success, or the exception message
    ''' after showing it.
    ''' </summary>
    Public Function DownloadFile(ByVal url As String)
        Dim strArchivo As String = ""
        Try
            ServicePointManager.Expect100Continue = False

            Dim request As HttpWebRequest = HttpWebRequest.Create(url)
            request.Proxy = GetProxy()

            ' Get the response.
            Dim response As HttpWebResponse = request.GetResponse()

            ' Get the response stream.
            Dim receiveStream As Stream = response.GetResponseStream()

            ' A chunked reply gives no length (-1): it is read whole here, and the loop finds nothing left.
            Dim completa As New MemoryStream
            If response.ContentLength < 0 Then receiveStream.CopyTo(completa)
            ' With a known length, the buffer is exactly ContentLength bytes long; a length of 0
            ' gives an empty array, skips the loop and writes an empty file.
            Dim dataBytes() As Byte = If(response.ContentLength < 0, completa.ToArray(), New Byte(response.ContentLength - 1) {})
            Dim bytesLeftToRead As Int32 = dataBytes.Length - completa.Length
            Dim startLocation As Int32 = completa.Length
            Dim lee As Integer


            ' Reads until the buffer is full or the stream ends. Example: with ContentLength 1000,
            ' reads of 600 and then 400 leave startLocation at 1000. If the stream ends after 600,
            ' only those 600 bytes are written.
            While bytesLeftToRead > 0
                lee = receiveStream.Read(dataBytes, startLocation, bytesLeftToRead)

                If (lee = 0) Then Exit While
                startLocation += lee
                bytesLeftToRead -= lee
            End While


            Try

                ' The old file must go first, because FileMode.OpenOrCreate does not truncate: a
                ' shorter download would otherwise keep the old file's trailing bytes.
                IO.File.Delete(Application.StartupPath & "\" & System.IO.Path.GetFileName(url))
            Catch ex As Exception

            End Try


            Dim fstrm As New System.IO.FileStream(Application.StartupPath & "\" & System.IO.Path.GetFileName(url), IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
            fstrm.Write(dataBytes, 0, startLocation)

            'Close the filestream object
            receiveStream.Close()
            fstrm.Close()
            Return "0"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return ex.Message
        End Try

    End Function
    ' Pe.Framework.Version is in no folder and no registry: GetVersionesDLLs, which nothing calls, stays out of the build.
#If PeFrameworkVersion Then
    ''' <summary>
    ''' Lists the DLLs and Launcher.exe in the startup folder and, for each one, reads its assembly
    ''' name and version through PeVersion into a ClsControlVersiones record tagged with
    ''' strTipoServicio.
    ''' </summary>
    Private Function GetVersionesDLLs() As WebReference.ClsControlVersiones()
        Dim sFiles() As String
        Dim sFileLauncher() As String
        Dim iCounter As Integer
        sFiles = IO.Directory.GetFiles(Application.StartupPath, "*.dll", IO.SearchOption.TopDirectoryOnly)
        sFileLauncher = IO.Directory.GetFiles(Application.StartupPath, "Launcher.exe", IO.SearchOption.TopDirectoryOnly)


        Dim sTotalFiles = New String(sFiles.Length + sFileLauncher.Length - 1) {}


        For iCounter = 0 To sFiles.Length - 1
            If IO.Path.GetFileName(Application.ExecutablePath) <> sFiles(iCounter) Then
                sTotalFiles(iCounter) = sFiles(iCounter)
            End If

        Next

        For iCounter = 0 To sFileLauncher.Length - 1
            If IO.Path.GetFileName(Application.ExecutablePath) <> sFileLauncher(iCounter) Then
                sTotalFiles(iCounter + sFiles.Length) = sFileLauncher(iCounter)
            End If

        Next


        Dim pGetVersion As New Pe.Framework.Version.PeVersion
        Dim pControlVersiones(sTotalFiles.Length - 1) As WebReference.ClsControlVersiones
        Dim pAssemblyInformation As Pe.Framework.Version.AssemblyInformation

        For iCounter = 0 To sTotalFiles.Length - 1

            pGetVersion.GetVersion(sTotalFiles(iCounter))

            pAssemblyInformation = pGetVersion.CurrentAssemblyInfo

            pControlVersiones(iCounter) = New WebReference.ClsControlVersiones
            pControlVersiones(iCounter).nombreemsamblado = pAssemblyInformation.Name
            pControlVersiones(iCounter).version = pAssemblyInformation.Version
            pControlVersiones(iCounter).tipoversiones = strTipoServicio
            pAssemblyInformation = Nothing
        Next
        pGetVersion = Nothing

        Return pControlVersiones
    End Function
#End If
    ''' <summary>
    ''' Reads configuracionLocal.xml. When row 0 of opcionesdesktop has habilitaproxy equal to 1,
    ''' builds a proxy from row 0 of the proxy table, for example port "8080" becomes 8080. The
    ''' domain is passed with the user and password only when it is not blank. Any error, such as a
    ''' missing file or table or a port that is not a number, returns Nothing, as does a disabled
    ''' proxy.
    ''' </summary>
    Private Function GetProxy() As System.Net.WebProxy
        Try
            Dim dsTempConfigLocal As New DataSet

            Dim credentialsTmp As New System.Net.NetworkCredential
            dsTempConfigLocal.ReadXml(Application.StartupPath + "\configuracionLocal.xml")
            If (dsTempConfigLocal.Tables("opcionesdesktop").Rows(0).Item("habilitaproxy") = 1) Then
                Dim pIP As String
                Dim pPuerto As String
                pIP = dsTempConfigLocal.Tables("proxy").Rows(0).Item("ip").ToString
                pPuerto = dsTempConfigLocal.Tables("proxy").Rows(0).Item("puerto").ToString
                Dim pUser As String = dsTempConfigLocal.Tables("proxy").Rows(0).Item("user")
                Dim pPass As String = dsTempConfigLocal.Tables("proxy").Rows(0).Item("pass")
                Dim pDominio As String = dsTempConfigLocal.Tables("proxy").Rows(0).Item("dominio")
                Dim proxyTmp As New System.Net.WebProxy(pIP, Convert.ToInt32(pPuerto))
                If (pDominio.Trim.Length = 0) Then
                    credentialsTmp = New System.Net.NetworkCredential(pUser, pPass)
                Else
                    credentialsTmp = New System.Net.NetworkCredential(pUser, pPass, pDominio)
                End If
                proxyTmp.Credentials = credentialsTmp

                Return proxyTmp
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' Sin proxy
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Stops the whole application at once, including a running update.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    ''' <summary>
    ''' Copies the log text shown in RichTextBox1 to the clipboard.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Clipboard.SetText(RichTextBox1.Text)
    End Sub

    ''' <summary>
    ''' Fires for any changed file in the startup folder, not only actualiza.log, and shows that
    ''' file's text. A read that fails, for example while the file is still being written, is
    ''' ignored and the old text stays.
    ''' </summary>
    Private Sub FileSystemWatcher1_Changed1(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles FileSystemWatcher1.Changed
        Try
            RichTextBox1.Text = System.IO.File.ReadAllText(e.FullPath)
        Catch ex As Exception

        End Try

    End Sub
End Class
