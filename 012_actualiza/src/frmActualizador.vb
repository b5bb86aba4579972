Imports System
Imports System.IO
Imports System.Net
Imports ICSharpCode.SharpZipLib.Zip

Public Class frmActualizador
    Inherits System.Windows.Forms.Form

    Public ds As New DS_configuracion
    Public pTiposervicio As String = String.Empty
    Public gUbicacionExterna As String = String.Empty
    Public gUbicacionInterna As String = String.Empty

    '*************************************************************************************
    'Codigo que realiza todas las acciones de bajar o actualizar el programa
    '*************************************************************************************
    Public Structure FileCopy
        Public Source As String
        Public Destination As String
        Public Sub New(ByVal source As String, ByVal dest As String)
            Me.Source = source
            Me.Destination = dest
        End Sub
    End Structure
    Public Sub ProcesoActualizacion(ByVal pTipo As String, ByVal pUbicacionExterna As String, ByVal pUbicacionInterna As String)
        Dim pTipoEjecutable As String = String.Empty
        ' Called from the worker thread on that thread's own hidden default instance: post the work to the visible form's thread
        ' (BeginInvoke: under Mono, Invoke runs it on the calling thread while InvokeRequired is still False, just after Load).
        Dim visible As frmActualizador = Application.OpenForms("frmActualizador")
        If visible IsNot Nothing AndAlso visible IsNot Me Then visible.BeginInvoke(New Action(Of String, String, String)(AddressOf visible.ProcesoActualizacion), pTipo, pUbicacionExterna, pUbicacionInterna) : Return
        If pTipo.Equals("E") Then
            pTipoEjecutable = "VALMELIX-EXTERNO.zip"
        Else
            pTipoEjecutable = "VALMELIX-INTERNO.zip"
        End If
        Try

            My.Application.DoEvents()
            UltraStatusBar1.Text = "Iniciando Descarga...."
            My.Application.DoEvents()
            'matando el proceso******************************
            UltraStatusBar1.Text = "Baja de Proceso VALMELIX...."
            My.Application.DoEvents()
            MatarProceso()
            BorrarArchivo(Directory.GetCurrentDirectory() & "\VALMELIX.exe")
            My.Application.DoEvents()
            UltraStatusBar1.Text = "Baja de Proceso Realizada...."
            My.Application.DoEvents()
            'realizar el proceso de descarga************************
            UltraStatusBar1.Text = "Inicia Proceso de Descarga...."
            My.Application.DoEvents()
            DescargarArchivo(pTipo, pUbicacionExterna, pUbicacionInterna)
            My.Application.DoEvents()
            UltraStatusBar1.Text = "Termina Proceso de Descarga...."
            My.Application.DoEvents()
            UltraStatusBar1.Text = "Inicia Proceso de Actualización...."
            My.Application.DoEvents()
            UltraStatusBar1.Text = "Eliminando Actualización...."
            My.Application.DoEvents()
            BorrarArchivo(Directory.GetCurrentDirectory() & "\VALMELIX.exe")
            UltraStatusBar1.Text = "Acutalización Eliminada...."
            My.Application.DoEvents()
            UltraStatusBar1.Text = "Inicia descompresión...."
            My.Application.DoEvents()
            Unzip4(Directory.GetCurrentDirectory() & "\" & pTipoEjecutable, Directory.GetCurrentDirectory() & "\")
            UltraStatusBar1.Text = "Termina descompresión...."
            My.Application.DoEvents()
            UltraStatusBar1.Text = "Intercambio de Archivo...."
            My.Application.DoEvents()
            BorrarArchivo(Directory.GetCurrentDirectory() & "\" & pTipoEjecutable)
            UltraStatusBar1.Text = "Termina Proceso de Actualización...."
            My.Application.DoEvents()
            Me.Close()
            Shell(IO.Path.Combine(Directory.GetCurrentDirectory(), "VALMELIX.exe"))
        Catch ex As Exception
            MessageBox.Show("Problemas con la descarga de la Actualización: " & ex.Message)
        End Try
    End Sub

    Public Sub DescargarArchivo(ByVal pTipo As String, ByVal pUbicacionExterna As String, ByVal pUbicacionInterna As String)
        Dim Path As String = String.Empty
        Dim Archivo As String = String.Empty
        Try
            My.Application.DoEvents()
            Dim w As New WebClient
            'Hacer configuracion
            If pTipo.Trim().Equals("E") Then
                Path = pUbicacionExterna
            Else
                Path = pUbicacionInterna
            End If
            My.Application.DoEvents()
            Archivo = Path.Substring(Path.LastIndexOf("/") + 1)
            If Not File.Exists(Directory.GetCurrentDirectory() & "\" & Archivo) Then
                w.DownloadFile(Path, Directory.GetCurrentDirectory() & "\" & Archivo)
            End If
            My.Application.DoEvents()

        Catch ex As System.Net.HttpListenerException
            Console.WriteLine("Problemas con la descarga " & Path & " - " & ex.Message)
        Catch ex As Exception
            Console.WriteLine("Problemas con la descarga " & Path & " - " & ex.Message)
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    '*************************************************************************************
    'Codigo que mata el proceso del ejecutable del programa
    '*************************************************************************************
    Public Sub MatarProceso()
        Dim vProcesos As Process()
        Dim vProceso As Process
        vProcesos = Process.GetProcessesByName("VALMELIX")
        For Each vProceso In vProcesos
            If vProceso.ProcessName = "VALMELIX" Then
                vProceso.Kill()
            End If
        Next vProceso
    End Sub
    '*************************************************************************************
    'Codigo que realida la descompresion del archivo 
    '*************************************************************************************

    Public Sub Unzip4(ByVal zipFile As String, ByVal UnzipToFolder As String)
        Dim lFast As New FastZip
        lFast.ExtractZip(zipFile, UnzipToFolder, "")
    End Sub
    '*************************************************************************************
    'Codigo que borrar un archivo seleccionado
    '*************************************************************************************
    Public Function BorrarArchivo(ByVal Archivo As String) As String
        Try
            Dim fso As Object = CreateObject("Scripting.FileSystemObject")
            fso.deleteFile(Archivo)
            Return "1"
        Catch ex As Exception
            Return "0"
        End Try
    End Function
    '*************************************************************************************
    'Codigo que realiza la inicialización de la aplicación para leer los parametros de 
    'configuracion y empezar el proceso de descarga
    '*************************************************************************************

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopLevel = True
        My.Application.DoEvents()
        ds.ReadXml(Directory.GetCurrentDirectory() & "\configuracion.xml")
        Dim r As DataRow
        Dim dr() As DataRow
        dr = ds.actualizaciones.Select
        r = dr(0)
        pTiposervicio = r("tiposervicio").ToString
        gUbicacionExterna = r("ubicacionExterna").ToString
        gUbicacionInterna = r("ubicacionInterna").ToString

        My.Application.DoEvents()

        Hilos_Actualizacion()
        UltraStatusBar1.Text = "En Proceso de Actualización...."
        My.Application.DoEvents()
    End Sub
    '*************************************************************************************
    'Codigo que realiza la inicialización de la clase que se procesar al fondo del programa.
    '*************************************************************************************

    Public Sub Hilos_Actualizacion()
        Dim objetoActualizacion As New clActualizacion
        objetoActualizacion.pTipo = pTiposervicio
        objetoActualizacion.ubicacionExterna = gUbicacionExterna
        objetoActualizacion.ubicacionInterna = gUbicacionInterna
        Dim hilo As New System.Threading.Thread(AddressOf objetoActualizacion.almacenarArchivo)
        hilo.Start()
    End Sub

End Class
