Imports Infragistics.Win.UltraWinToolbars
Imports System.Net

Public Class Principal

#Region "Variables Globales"


    ''' <summary>
    ''' Typed dataset that Principal_Load fills from catalogos.xml in the startup folder. ReadXml
    ''' uses IgnoreSchema, so only the tables and columns already defined in the dataset keep data,
    ''' and any other elements in the file are dropped. The field is public, so other forms can
    ''' reach the catalogs through the main form that Load stores in the modules.
    ''' </summary>
    Public DS_CATALOGOS As VALMELIX.Catalogos = New VALMELIX.Catalogos
    ''' <summary>
    ''' Created together with the main form. Nearly every menu action below calls Close on it before
    ''' opening its own window. The "desktop" action builds a new instance once Close has disposed
    ''' the old one.
    ''' </summary>
    Public frmDesktop As VALMELIX.Widgetsdesktop = New VALMELIX.Widgetsdesktop
    ''' <summary>
    ''' Each gfrm field below holds one window of its kind. The handlers reuse the instance while it
    ''' is neither Nothing nor disposed, and build a new one otherwise, so a repeat click normally
    ''' brings the same window forward instead of opening a second copy.
    ''' </summary>
    Public gfrmAvisoArribo As documentoAvisoArribo
    Public gfrmModificacionProgramacion As documentoModProgramacion
    Public gfrmConsultasCatalogos As ConsultaCatalogos
    Public gfrmConsultaDocumentosAv As documentoConsultasAvanzadas
    Public gfrmMensajeSamm3 As documentoMensajeSAM
    Public gfrmConfiguracionEscritorio As configuraciondesktop
    Public gfrmBuquesProgramacion As BuquesProgramacion
    Public gfrmBuquesProgGrafica As BuquesProgGrafica
    Public gfrmwebbrowser As webbrowser
    Public gfrmacercade As Acercade
    ''' <summary>
    ''' Shared by the historic-ships action and the port account statement action. Whichever action
    ''' opens first owns the instance, and the other action then only calls Show on it, with the URL
    ''' it was first built with.
    ''' </summary>
    Public gfrmConsultaHistoricowebbrowser As webbrowser
    Public gfrmConsultaParaPagos As pagoConsultas
    Public gfrmConfiguracionDeFirmas As configuracionDeFirmas
    Public gfrmConfiguracionDeDirectorios As configuracionDeDirectorios
    Public gfrmPlaneacionBuques As documentoPlaneacion
    Public gfrmEstadisticaBuquesCaptura As BuquesOperacionBuques
    Public gfrmEstadisticaBuquesConsulta As BuquesOperacionConsulta
    Public gfrmSolicitudMultiple As documentoSolMultiple
    Public gfrmFormatoUnico As documentoFormatoUnico
    Public gfrmAduanaMultiple As documentoAduanaMult
    Public gfrmConfiguracionProxy As ConfiguracionProxy
    ''' <summary>
    ''' Built eagerly but not shown. Ctrl+F12 and the "Supervisor de Ingresos" tool both show this
    ''' instance and never call Init on it, unlike the separate instance that the "supervisor" tool
    ''' creates.
    ''' </summary>
    Public gfrmCodeBar As AduanaConsultaDocumento = New AduanaConsultaDocumento
    ''' <summary>
    ''' Starts as False. AsignacionURL sets it to True only when configuracion.xml has a
    ''' FIRMAEMPRESA row whose URL column is exactly "1". Nothing in this class sets it back to
    ''' False.
    ''' </summary>
    Public pDescargar As Boolean = False

#End Region


#Region "Eventos Principal Form"


    ''' <summary>
    ''' On closing the main window, looks up processes named "Launcher" (the name without the .exe
    ''' extension). It kills the first one found and returns at once, so any further instances keep
    ''' running. Errors such as an access refusal, or a process that exits before Kill, are shown in
    ''' a message box. e.Cancel is never set, so the window closes in every case.
    ''' </summary>
    Private Sub Principal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim myProcess As System.Diagnostics.Process
        Dim lstProcess() As System.Diagnostics.Process
        lstProcess = System.Diagnostics.Process.GetProcessesByName("Launcher")
        Try
            For Each myProcess In lstProcess
                If myProcess.ProcessName = "Launcher" Then
                    myProcess.Kill()
                    Exit Sub
                End If
            Next
        Catch err As Exception
            MsgBox("Error en eliminacion de proceso Launcher valmelix" + err.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Ctrl+F12 opens or re-shows the shared gfrmCodeBar window. Principal_KeyUp runs the same
    ''' block for the same key chord, so one press passes through twice. On the second pass the form
    ''' is already alive and only Show is called again.
    ''' </summary>
    Private Sub Principal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' e.Control is True whenever Ctrl is held, so Ctrl+Shift+F12 or Ctrl+Alt+F12 also match
        ' this test.
        If e.Control = True AndAlso e.KeyCode = Keys.F12 Then
            frmDesktop.Close()
            Try
                ' The form is rebuilt when the field is Nothing or when the user has closed it,
                ' because closing a modeless form disposes it. Otherwise the same instance is
                ' brought forward.
                If gfrmCodeBar Is Nothing OrElse gfrmCodeBar.IsDisposed Then
                    gfrmCodeBar = New AduanaConsultaDocumento
                    gfrmCodeBar.MdiParent = Mod_valmelix.FPrincipal
                    gfrmCodeBar.Show()
                    gfrmCodeBar.TopMost = True
                Else
                    gfrmCodeBar.Show()
                End If
            Catch
                gfrmCodeBar = Nothing
                gfrmCodeBar = New AduanaConsultaDocumento
                gfrmCodeBar.MdiParent = Mod_valmelix.FPrincipal
                gfrmCodeBar.Show()
                gfrmCodeBar.TopMost = True

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same code as Principal_KeyDown. Both blocks must stay in step when either is changed,
    ''' because both fire for a single Ctrl+F12 press.
    ''' </summary>
    Private Sub Principal_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.Control = True AndAlso e.KeyCode = Keys.F12 Then
            frmDesktop.Close()
            Try
                If gfrmCodeBar Is Nothing OrElse gfrmCodeBar.IsDisposed Then
                    gfrmCodeBar = New AduanaConsultaDocumento
                    gfrmCodeBar.MdiParent = Mod_valmelix.FPrincipal
                    gfrmCodeBar.Show()
                    gfrmCodeBar.TopMost = True
                Else
                    gfrmCodeBar.Show()
                End If
            Catch
                gfrmCodeBar = Nothing
                gfrmCodeBar = New AduanaConsultaDocumento
                gfrmCodeBar.MdiParent = Mod_valmelix.FPrincipal
                gfrmCodeBar.Show()
                gfrmCodeBar.TopMost = True

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The startup order matters. First the form registers itself in both modules, so that windows
    ''' opened later can use it as their MdiParent. Then it stops any running updater, loads message
    ''' control, and writes the registry entry. Next it checks the configuration files, sets the
    ''' service URLs, applies the proxy, reads the catalogs, and only then shows the login form.
    ''' </summary>
    Private Sub Principal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mod_valmelix.FPrincipal = Me
        MdlGeneralesEX.mdlGenerales.FPrincipal = Me
        ' Runs before any configuration is read. It stops updater processes and swaps in
        ' actualiza_nuevo.exe, if present, while no updater is holding actualiza.exe.
        MatarProceso()
        ' Implementacion de nuevo procedimiento de control de mensajes en linea
        Dim cl_controlmensajes As New clControlMensajes
        ' The result is kept in the module. The "PlaneaciondeBuques" tool later passes its
        ' RolesUsuarioOperador to documentoPlaneacion.Init, so this call must finish before that
        ' tool is used.
        Mod_valmelix.PAR_ControlMensajes = cl_controlmensajes.ActualizaControlMensajes()

        ' Kept as a String because the checks below compare its trimmed text with "1" and "2".
        Dim bEjecutaValmelix As String = "1"

        'Garantizamos los privilegios de carga de eventos
        Try
            ' RegistroModificar catches its own exceptions, so a registry that cannot be written
            ' never stops the rest of the startup.
            RegistroModificar()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Everything in this Try shares one Catch. That Catch shows the exception text, then a
        ' connection message, and closes the form. A missing catalogos.xml or an unreadable
        ' configuration file therefore ends the session the same way as a network failure.
        Try
            ' Starts with the ribbon collapsed. Its tabs are still reached through the
            ' tab-switching tools in tolbarBarraDeHerramientas_ToolClick.
            tolbarBarraDeHerramientas.Ribbon.IsMinimized = True

            ' Stored before any other step, because later helpers work from this root. It is set
            ' again at several points below with the same value.
            Mod_valmelix.PAR_DIRECTORIOROOT = Application.StartupPath


            ' Turns off the Expect: 100-continue handshake for the whole process. HTTP POSTs to
            ' the services then send their body at once, instead of sending the header and waiting
            ' for the server's interim reply. The setting is repeated inside CredencialesProxy.
            System.Net.ServicePointManager.Expect100Continue = False
            ' The order is required. The file check runs first because AsignacionURL reads
            ' configuracion.xml and CredencialesProxy reads configuracionLocal.xml. AsignacionURL
            ' runs before CredencialesProxy because the latter calls ValidaVersion on the control
            ' service, which needs its URL already set.
            validarArchivosdeConfiguracion()
            AsignacionURL()
            CredencialesProxy()

            ' Assigning the Integer 1 to this String variable converts it to "1", so the
            ' Trim.Equals("1") test below matches.
            bEjecutaValmelix = 1
            '1, se ejecuta el sistema 
            '2, la version actual es total no ejecuta nada y da opcion a cambiar el proxy para poder funcionar 
            '0,  se actualiza el sistema Externamente 
            If bEjecutaValmelix.Trim.Equals("1") Then

                DS_CATALOGOS.ReadXml((System.Windows.Forms.Application.StartupPath & "\catalogos.xml"), XmlReadMode.IgnoreSchema)
                ' Only one login form is created, and only if none exists yet. Init is called
                ' before Show, and the form is made an MDI child of this window and kept on top.
                If PfLogin Is Nothing Then
                    PfLogin = New FrmLogin
                    PfLogin.MdiParent = Me
                    Call PfLogin.Init()
                    PfLogin.Show()
                    PfLogin.TopMost = True
                End If
                Mod_valmelix.PAR_DIRECTORIOROOT = System.Windows.Forms.Application.StartupPath
                ' The VISOR address is looked up after the login form is showing. It is copied
                ' into the MdlGeneralesEX copy of the module so that both libraries open files
                ' with the same viewer address.
                Mod_valmelix.PAR_VISORARCHIVOS = mdlGenerales.buscarWsURL("VISOR")
                MdlGeneralesEX.Mod_valmelix.PAR_VISORARCHIVOS = Mod_valmelix.PAR_VISORARCHIVOS

            ElseIf bEjecutaValmelix.Trim.Equals("2") Then

                ' With "2", the user is asked whether they are behind a proxy. Yes opens
                ' ConfiguracionProxy without an MdiParent, so it is a separate top-level window,
                ' and leaves Load early. No lets Load end without showing a login form.
                Dim resultado As MsgBoxResult
                resultado = MessageBox.Show("Hay problemas de Conexión,¿Opera usted bajo Proxy?" & vbNewLine & "caso de no ser así debe contar con privilegios de conexión a la" & vbNewLine & " dirección: http://203.0.113.10:10013", "VALMELIX", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If resultado = MsgBoxResult.Yes Then
                    If gfrmConfiguracionProxy Is Nothing Then
                        gfrmConfiguracionProxy = New ConfiguracionProxy
                        gfrmConfiguracionProxy.Show()
                        gfrmConfiguracionProxy.TopMost = True
                    End If

                    Exit Sub
                End If
            Else
                ' With any other value, the main form is asked to close. Then actualiza.exe from
                ' the startup folder is started minimized, and Shell's Wait argument of False
                ' makes it return without waiting for the updater.
                MessageBox.Show("Esta ejecutando una Versión Anterior se ejecutara el proceso de actualización")
                Me.Close()
                Shell(Application.StartupPath & "\actualiza.exe", AppWinStyle.MinimizedFocus, False)
            End If

        Catch ex As Exception
            ' The first message shows the raw exception. The second, fixed message tells the user
            ' which service connection the system needs.
            MessageBox.Show(ex.Message)
            MessageBox.Show("Problemas de Conexión a los servicios de Consulta APIVER" & vbLf & "El sistema requiera salida a internet por IP: 203.0.113.10 Puerto: 10013")
            Me.Close()
        End Try

    End Sub

#End Region
#Region "Credenciales proxy"
    ''' <summary>
    ''' Gives every web service client a one-minute timeout, in both the Mod_valmelix copy and the
    ''' MdlGeneralesEX copy. It adds a proxy only when configuracionLocal.xml enables one. The
    ''' WS_WSConfiguracion client exists only in Mod_valmelix here. All errors are reported as
    ''' "confproxy:" followed by the message and are not rethrown, so Principal_Load carries on to
    ''' the catalogs and login.
    ''' </summary>
    Private Sub CredencialesProxy()
        Dim DS_configuracion As New DS_configuracionLocal
        Dim DS_configuracionLurl As New DS_configuracion
        Dim ntcredentials As New System.Net.NetworkCredential   'Creamos el objeto para capturar los parametros de seguridad
        ' añadimos un tiempo de espera nuevo a todos los extend web services

        Dim timeOut As Integer
        ' 60000 is in milliseconds, as the Timeout of .NET web service clients expects, which
        ' makes one minute. Without this setting each client keeps its own default.
        timeOut = 60000
        Try
            System.Net.ServicePointManager.Expect100Continue = False
            Mod_valmelix.WS_WSEDIV2Control.Timeout = timeOut
            Mod_valmelix.WS_WSEDIV2ControlEJB.Timeout = timeOut
            Mod_valmelix.WS_WSEDIV2Catalogos.Timeout = timeOut
            Mod_valmelix.WS_WSEDIV2CatalogosEJB.Timeout = timeOut
            Mod_valmelix.WS_WSOperacioBuques.Timeout = timeOut
            Mod_valmelix.WS_WSConfiguracion.Timeout = timeOut

            MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2Control.Timeout = timeOut
            MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.Timeout = timeOut
            MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2Catalogos.Timeout = timeOut
            MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2CatalogosEJB.Timeout = timeOut
            MdlGeneralesEX.Mod_valmelix.WS_WSOperacioBuques.Timeout = timeOut

            Mod_valmelix.PAR_DIRECTORIOROOT = Application.StartupPath

            ' Inicializamos los parametros de configuracion para que DS_configuracionLocal los lea del archivo XML
            DS_configuracion.ReadXml(Application.StartupPath + "\configuracionLocal.xml", XmlReadMode.IgnoreSchema)

            Dim dr_Proxy As DataRow()

            Dim dr_opcionesDesktop As DataRow()
            ' Only the first row of opcionesdesktop is read. habilitaproxy must be exactly the
            ' text "1". An empty table, or any other value such as "0" or "true", means no proxy
            ' is set.
            dr_opcionesDesktop = DS_configuracion.opcionesdesktop.Select()

            If dr_opcionesDesktop.Length > 0 Then
                If dr_opcionesDesktop(0).Item("habilitaproxy").ToString.Equals("1") Then
                    ' Capturamos las credenciales que estan en el Archivo XML
                    dr_Proxy = DS_configuracion.proxy.Select()
                    ' Both ip and puerto must be non-empty. Because And, unlike AndAlso, evaluates
                    ' both sides, both lookups always run. If either is blank, no proxy is set.
                    If dr_Proxy(0).Item("ip").ToString.Length > 0 And dr_Proxy(0).Item("puerto").ToString.Length > 0 Then

                        ' A non-empty dominio selects the three-argument NetworkCredential (user,
                        ' password, domain) used for domain logins. Otherwise the user and
                        ' password pair is used alone.
                        If dr_Proxy(0).Item("dominio").ToString.Length > 0 Then
                            ntcredentials = New System.Net.NetworkCredential(dr_Proxy(0).Item("user").ToString, dr_Proxy(0).Item("pass").ToString, dr_Proxy(0).Item("dominio").ToString) 'credenciales
                        Else
                            ntcredentials = New System.Net.NetworkCredential(dr_Proxy(0).Item("user").ToString, dr_Proxy(0).Item("pass").ToString) 'credenciales
                        End If

                        ' The port text is converted with Convert.ToInt32, so "8080" gives 8080. A
                        ' value such as "80a" throws a FormatException, which the Catch reports,
                        ' and then no proxy is assigned to any client.
                        Dim myProxy As New System.Net.WebProxy(dr_Proxy(0).Item("ip").ToString, Convert.ToInt32(dr_Proxy(0).Item("puerto").ToString))

                        System.Net.ServicePointManager.Expect100Continue = False
                        myProxy.Credentials = ntcredentials
                        ' The same WebProxy object, carrying the credentials, is shared by every
                        ' client in both module copies. A later change to myProxy would therefore
                        ' affect all of them.
                        Mod_valmelix.WS_WSEDIV2Control.Proxy = myProxy
                        Mod_valmelix.WS_WSEDIV2ControlEJB.Proxy = myProxy
                        Mod_valmelix.WS_WSEDIV2Catalogos.Proxy = myProxy
                        Mod_valmelix.WS_WSEDIV2CatalogosEJB.Proxy = myProxy
                        Mod_valmelix.WS_WSOperacioBuques.Proxy = myProxy
                        Mod_valmelix.WS_WSConfiguracion.Proxy = myProxy
                        System.Net.ServicePointManager.Expect100Continue = False
                        ' versión del proxy de la libreria apiver
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2Control.Proxy = myProxy
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.Proxy = myProxy
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2Catalogos.Proxy = myProxy
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2CatalogosEJB.Proxy = myProxy
                        MdlGeneralesEX.Mod_valmelix.WS_WSOperacioBuques.Proxy = myProxy

                        ' With the proxy attached, this first call to the control service sends
                        ' the application's ProductVersion through the proxy. A wrong proxy
                        ' address or a rejected login fails here and is shown through the
                        ' "confproxy:" message.
                        Dim strACTUALIZABUQUE As String = Mod_valmelix.WS_WSEDIV2Control.ValidaVersion(System.Windows.Forms.Application.ProductVersion)

                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox("confproxy:" + ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Maps each row of the wsurl table in configuracion.xml to the matching service client URL, by
    ''' its NOMBRE column. There is no Try here, so a missing or malformed file raises its exception
    ''' into Principal_Load's Catch, and that Catch closes the application.
    ''' </summary>
    Private Sub AsignacionURL()
        Dim DS_configuracion As New DS_configuracion
        DS_configuracion.ReadXml(Application.StartupPath + "\configuracion.xml", XmlReadMode.IgnoreSchema)

        Dim drConfiguracion As DataRow()
        drConfiguracion = DS_configuracion.wsurl.Select()

        If Not drConfiguracion Is Nothing Then
            If drConfiguracion.Length > 0 Then
                ' Li is a Decimal and is converted to an Integer each time it indexes the array.
                ' Rows are visited in file order, so when two rows share a NOMBRE the later one
                ' wins. For example, CONTROL rows with URLs A then B leave B on both control
                ' clients.
                For Li As Decimal = 0 To drConfiguracion.Length - 1
                    ' Item returns an Object. Equals on a string value compares the text, and
                    ' DBNull.Equals returns False, so a row without a NOMBRE matches no branch and
                    ' is skipped. A NOMBRE matching none of the names below is ignored in the same
                    ' way.
                    If drConfiguracion(Li).Item("NOMBRE").Equals("CONTROL") Then
                        Mod_valmelix.WS_WSEDIV2Control.Url = drConfiguracion(Li).Item("URL").ToString
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2Control.Url = drConfiguracion(Li).Item("URL").ToString
                    End If
                    If drConfiguracion(Li).Item("NOMBRE").Equals("CONTROLEJB") Then
                        Mod_valmelix.WS_WSEDIV2ControlEJB.Url = drConfiguracion(Li).Item("URL").ToString
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2ControlEJB.Url = drConfiguracion(Li).Item("URL").ToString
                    End If
                    If drConfiguracion(Li).Item("NOMBRE").Equals("CATALOGOS") Then
                        Mod_valmelix.WS_WSEDIV2Catalogos.Url = drConfiguracion(Li).Item("URL").ToString
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2Catalogos.Url = drConfiguracion(Li).Item("URL").ToString
                    End If
                    If drConfiguracion(Li).Item("NOMBRE").Equals("CATALOGOSEJB") Then
                        Mod_valmelix.WS_WSEDIV2CatalogosEJB.Url = drConfiguracion(Li).Item("URL").ToString
                        MdlGeneralesEX.Mod_valmelix.WS_WSEDIV2CatalogosEJB.Url = drConfiguracion(Li).Item("URL").ToString
                    End If
                    If drConfiguracion(Li).Item("NOMBRE").Equals("OPERACIONBUQUES") Then
                        Mod_valmelix.WS_WSOperacioBuques.Url = drConfiguracion(Li).Item("URL").ToString
                        MdlGeneralesEX.Mod_valmelix.WS_WSOperacioBuques.Url = drConfiguracion(Li).Item("URL").ToString
                    End If
                    ' CONFIGURACION sets only the Mod_valmelix client. The MdlGeneralesEX copy
                    ' gets no URL from this loop.
                    If drConfiguracion(Li).Item("NOMBRE").Equals("CONFIGURACION") Then
                        Mod_valmelix.WS_WSConfiguracion.Url = drConfiguracion(Li).Item("URL").ToString
                    End If
                    ' FIRMAEMPRESA is used as a flag, not as an address. Only a URL value of
                    ' exactly "1" turns pDescargar on, and any other value leaves it as it was.
                    If drConfiguracion(Li).Item("NOMBRE").Equals("FIRMAEMPRESA") AndAlso drConfiguracion(Li).Item("URL").Equals("1") Then
                        pDescargar = True
                    End If
                Next
            End If
        End If

    End Sub

#End Region

#Region "Verificación de archivos de configuración"
    ''' <summary>
    ''' Checks each configuration file on its own, so only an absent file is passed to its creator
    ''' routine. It runs before AsignacionURL and CredencialesProxy, which both read these files
    ''' with ReadXml.
    ''' </summary>
    Private Sub validarArchivosdeConfiguracion()
        If Not existeArchivo(Application.StartupPath & "\configuracionLocal.xml") Then
            crearConfiguracionLocal()
        End If
        If Not existeArchivo(Application.StartupPath & "\configuracion.xml") Then
            crearConfiguracion()
        End If
    End Sub
#End Region
#Region "Validacion Versiones Servidor"
    ''' <summary>
    ''' Asks the server whether this ProductVersion may run and returns the service's answer as a
    ''' string. The starting value "1" is replaced by the service reply in both branches. If the
    ''' lookup or the call throws, the result becomes "2", the code that Principal_Load's comments
    ''' pair with the connection and proxy prompt.
    ''' </summary>
    Private Function validarVersionActual() As String
        Dim SW_ExisteVersion As String = "1"
        Dim cadena As String = System.Windows.Forms.Application.ProductVersion
        Dim empresa As String = ""
        Mod_valmelix.PAR_DIRECTORIOROOT = Application.StartupPath
        Try
            empresa = obtenerInformacionPorTag("DS_configuracionLocal", "empresas", "empresa", "")
            ' An empty or absent company tag, which returns the "" default, uses the general
            ' ValidaVersion check on the control client. Otherwise the EJB client checks the
            ' version together with that company.
            If empresa = "" Then
                SW_ExisteVersion = Mod_valmelix.WS_WSEDIV2Control.ValidaVersion(cadena)
            Else
                SW_ExisteVersion = Mod_valmelix.WS_WSEDIV2ControlEJB.versionValidaPorEmpresa(cadena, empresa)
            End If
        Catch ex As Exception
            SW_ExisteVersion = "2"
        End Try

        Return SW_ExisteVersion
    End Function
#End Region

#Region "Eliminar y mover archivos"
    ''' <summary>
    ''' Deletes the file through the late-bound Scripting.FileSystemObject COM object. It returns
    ''' "1" on success and "0" on any failure, such as a missing or locked file. MatarProceso
    ''' ignores the result.
    ''' </summary>
    Private Function BorrarArchivo(ByVal Archivo As String) As String
        Try
            Dim FSO As Object
            FSO = CreateObject("Scripting.FileSystemObject")
            FSO.deleteFile(Archivo)
            Return "1"
        Catch ex As Exception
            Return "0"
        End Try
    End Function
    ''' <summary>
    ''' Moves or renames the file through FileSystemObject.MoveFile, which fails when the target
    ''' already exists. That is why MatarProceso deletes actualiza.exe before calling this. Returns
    ''' "1" or "0" like BorrarArchivo.
    ''' </summary>
    Private Function RenombraArchivo(ByVal Original As String, ByVal Archivo As String) As String
        Try
            Dim FSO As Object
            FSO = CreateObject("Scripting.FileSystemObject")
            FSO.MoveFile(Original, Archivo)
            Return "1"
        Catch ex As Exception
            Return "0"
        End Try
    End Function
#End Region

#Region "Registros de Dll"
    ''' <summary>
    ''' Makes sure that a fixed CLSID key and its TypeLib subkey exist under HKEY_CLASSES_ROOT, then
    ''' writes a fixed string value named "CLSID" into TypeLib. Writing to that hive normally needs
    ''' elevated rights. Every failure is swallowed by the empty Catch, so startup goes on silently.
    ''' </summary>
    Private Sub RegistroModificar()
        Try
            ' OpenSubKey returns Nothing when the key is absent, which triggers the create step.
            ' The True argument opens the parent for writing, which CreateSubKey requires.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True) Is Nothing Then
                My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).CreateSubKey("{223EED47-568B-4254-8952-993D058FF4AD}")
            End If
            If My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True).OpenSubKey("TypeLib", True) Is Nothing Then
                My.Computer.Registry.ClassesRoot.OpenSubKey("CLSID", True).OpenSubKey("{223EED47-568B-4254-8952-993D058FF4AD}", True).CreateSubKey("TypeLib")
            End If
            ' The full-path form of SetValue writes the value even if the earlier steps did not
            ' run.
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\CLSID\{223EED47-568B-4254-8952-993D058FF4AD}\TypeLib", "CLSID", "<TYPELIB_LICENSE_KEY>")
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Eliminar proceso update"
    'Actualizacion Tipo 

    Private Function tipoActualizador() As String
        ' Returns the updater's process name. The default is "actualiza". It is replaced by the
        ' URL column of an ACTUALIZADOR row in the actualizaciones table of configuracion.xml, and
        ' with several such rows the last one wins. Assigning to the function name sets the return
        ' value, so on any exception the function returns whatever it holds at that point.
        Dim xmlConfiguracion As New DS_configuracion
        Dim drConfiguracion As DataRow()
        tipoActualizador = "actualiza"
        Try
            ' Unlike AsignacionURL, this read passes no XmlReadMode, so ReadXml's default mode
            ' applies.
            xmlConfiguracion.ReadXml(Application.StartupPath + "\configuracion.xml")
            drConfiguracion = xmlConfiguracion.actualizaciones.Select()
            If Not drConfiguracion Is Nothing Then
                If drConfiguracion.Length > 0 Then
                    For Li As Decimal = 0 To drConfiguracion.Length - 1
                        If drConfiguracion(Li).Item("NOMBRE").Equals("ACTUALIZADOR") Then
                            tipoActualizador = drConfiguracion(Li).Item("URL").ToString
                        End If
                    Next
                End If
            End If
            Return tipoActualizador
        Catch ex As Exception
            Return tipoActualizador
        End Try
    End Function

    ''' <summary>
    ''' Public, so other code can stop the updater too. It kills at most one process named
    ''' "actualiza" and at most one process named by tipoActualizador. Then, if the updater has
    ''' downloaded actualiza_nuevo.exe, it replaces actualiza.exe with it. Any error shows a message
    ''' and returns, and startup still continues.
    ''' </summary>
    Public Sub MatarProceso()
        Dim myProcess As System.Diagnostics.Process
        Dim lstProcess() As System.Diagnostics.Process


        ' Exit For after the first Kill means only one matching instance is stopped per loop.
        lstProcess = System.Diagnostics.Process.GetProcessesByName("actualiza")

        Try
            For Each myProcess In lstProcess
                If myProcess.ProcessName = "actualiza" Then
                    myProcess.Kill()
                    Exit For
                End If
            Next


            ' tipoActualizador reads configuracion.xml here and again for each process compared
            ' below. With the default name "actualiza", this second loop can stop a further
            ' instance of the same updater left after the first loop.
            lstProcess = System.Diagnostics.Process.GetProcessesByName(tipoActualizador())

            For Each myProcess In lstProcess
                If myProcess.ProcessName = tipoActualizador() Then
                    myProcess.Kill()
                    Exit For
                End If
            Next
            ' This must come after the kills, because a running updater keeps actualiza.exe in use
            ' and the delete would fail. If the delete fails, the move also fails, since MoveFile
            ' will not overwrite, and actualiza_nuevo.exe stays in place for the next start.
            If existeArchivo(Application.StartupPath + "\actualiza_nuevo.exe") Then
                BorrarArchivo(Application.StartupPath + "\actualiza.exe")
                RenombraArchivo(Application.StartupPath + "\actualiza_nuevo.exe", Application.StartupPath + "\actualiza.exe")
            End If

        Catch err As Exception
            ' Only reports the error. Principal_Load goes on with message control and the network
            ' setup.
            MsgBox("Error en eliminacion de proceso update valmelix" + err.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#End Region


#Region "Menu Toolbar principal"
    ''' <summary>
    ''' Dispatches on the clicked tool's Key, so each Case string must match a key defined on the
    ''' toolbar. A key with no Case does nothing. Tab tools switch the ribbon tab. Document tools
    ''' open windows in one of three ways: a reused gfrm field with create-or-show and a Catch that
    ''' rebuilds it; a new instance on every click; or the webbrowser form with a URL from
    ''' buscarWsURL.
    ''' </summary>
    Private Sub tolbarBarraDeHerramientas_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles tolbarBarraDeHerramientas.ToolClick
        Dim strUrl As String = ""

        Select Case (e.Tool.Key)

            Case "Consultas"
                tolbarBarraDeHerramientas.Ribbon.SelectedTab = tolbarBarraDeHerramientas.Ribbon.Tabs("Consultas")
            Case "Buques"
                tolbarBarraDeHerramientas.Ribbon.SelectedTab = tolbarBarraDeHerramientas.Ribbon.Tabs("Buques")
            Case "Aduana"
                tolbarBarraDeHerramientas.Ribbon.SelectedTab = tolbarBarraDeHerramientas.Ribbon.Tabs("Aduana")
            Case "oficinacarga"
                tolbarBarraDeHerramientas.Ribbon.SelectedTab = tolbarBarraDeHerramientas.Ribbon.Tabs("Carga")
            Case "oficinaPagos"
                tolbarBarraDeHerramientas.Ribbon.SelectedTab = tolbarBarraDeHerramientas.Ribbon.Tabs("Pagos")
            ' No action for this key.
            Case "Pagos"

            Case "Documentacion"
                ' Both "Documentacion" and "oficinacarga" select the "Carga" tab.
                tolbarBarraDeHerramientas.Ribbon.SelectedTab = tolbarBarraDeHerramientas.Ribbon.Tabs("Carga")
            Case "ConsultaSoliciutdesMultiples"
                ' Uses the same gfrmConsultaDocumentosAv field as "ConsultaDocumentos". Init runs
                ' only when the form is created, so while it is open it keeps the mode of
                ' whichever tool created it.
                frmDesktop.Close()
                Try
                    If gfrmConsultaDocumentosAv Is Nothing OrElse gfrmConsultaDocumentosAv.IsDisposed Then
                        gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                        gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaDocumentosAv.Init("soliciutdesmultiples")
                        gfrmConsultaDocumentosAv.Show()
                        gfrmConsultaDocumentosAv.TopMost = True
                    Else
                        gfrmConsultaDocumentosAv.Show()
                    End If

                Catch ex As Exception
                    gfrmConsultaDocumentosAv = Nothing
                    gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                    gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConsultaDocumentosAv.Init("soliciutdesmultiples")
                    gfrmConsultaDocumentosAv.Show()
                    gfrmConsultaDocumentosAv.TopMost = True

                End Try

            ' Unlike the query windows, the live form is passed to Init again before Show. Each
            ' click therefore resets it to a new, empty document rather than showing the one in
            ' progress.
            Case "DepositoExportacion"
                frmDesktop.Close()
                Try
                    If gfrmSolicitudMultiple Is Nothing OrElse gfrmSolicitudMultiple.IsDisposed Then
                        gfrmSolicitudMultiple = New documentoSolMultiple
                        gfrmSolicitudMultiple.MdiParent = Mod_valmelix.FPrincipal
                        gfrmSolicitudMultiple.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmSolicitudMultiple.Show()
                        gfrmSolicitudMultiple.TopMost = True
                    Else
                        gfrmSolicitudMultiple.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmSolicitudMultiple.Show()

                    End If

                Catch ex As Exception
                    gfrmSolicitudMultiple = Nothing
                    gfrmSolicitudMultiple = New documentoSolMultiple
                    gfrmSolicitudMultiple.MdiParent = Mod_valmelix.FPrincipal
                    gfrmSolicitudMultiple.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmSolicitudMultiple.Show()
                    gfrmSolicitudMultiple.TopMost = True

                End Try
            ' Example: the key "ConsultaDocumentosPago" contains "Pago" (InStr returns 19), so
            ' Init gets "pagos". "ConsultaDocumentos" gives 0, so Init gets "consultas". The
            ' reused branch does not call Init again.
            Case "ConsultaDocumentos", "ConsultaDocumentosPago"
                frmDesktop.Close()
                Try
                    If gfrmConsultaDocumentosAv Is Nothing OrElse gfrmConsultaDocumentosAv.IsDisposed Then
                        gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                        gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaDocumentosAv.Init(IIf(InStr(e.Tool.Key, "Pago") = 0, "consultas", "pagos"))
                        gfrmConsultaDocumentosAv.Show()
                        gfrmConsultaDocumentosAv.TopMost = True
                    Else
                        gfrmConsultaDocumentosAv.Show()
                    End If
                Catch ex As Exception
                    ' Botón para llamar la consulta de documentos,
                    gfrmConsultaDocumentosAv = Nothing
                    gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                    gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConsultaDocumentosAv.Init(IIf(InStr(e.Tool.Key, "Pago") = 0, "consultas", "pagos"))
                    gfrmConsultaDocumentosAv.Show()
                    gfrmConsultaDocumentosAv.TopMost = True

                End Try
            Case "Catalogos"
                frmDesktop.Close()
                Try
                    If gfrmConsultasCatalogos Is Nothing OrElse gfrmConsultasCatalogos.IsDisposed Then
                        gfrmConsultasCatalogos = New ConsultaCatalogos
                        gfrmConsultasCatalogos.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultasCatalogos.Init("menu")
                        gfrmConsultasCatalogos.Show()
                        gfrmConsultasCatalogos.TopMost = True
                    Else
                        gfrmConsultasCatalogos.Show()
                    End If
                Catch ex As Exception
                    gfrmConsultasCatalogos = Nothing
                    gfrmConsultasCatalogos = New ConsultaCatalogos
                    gfrmConsultasCatalogos.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConsultasCatalogos.Init("menu")
                    gfrmConsultasCatalogos.Show()
                    gfrmConsultasCatalogos.TopMost = True
                End Try
            ' Close runs outside the Try and disposes the current desktop form. The check below
            ' then finds it disposed and builds a new one, so this tool always reopens a fresh
            ' desktop.
            Case "desktop"
                frmDesktop.Close()
                Try
                    If frmDesktop Is Nothing OrElse frmDesktop.IsDisposed Then
                        frmDesktop = New VALMELIX.Widgetsdesktop
                        frmDesktop.MdiParent = Mod_valmelix.FPrincipal
                        frmDesktop.Show()
                        frmDesktop.TopMost = True
                    Else
                        frmDesktop.Show()
                    End If
                Catch ex As Exception
                    frmDesktop = Nothing
                    frmDesktop = New VALMELIX.Widgetsdesktop
                    frmDesktop.MdiParent = Mod_valmelix.FPrincipal
                    frmDesktop.Show()
                    frmDesktop.TopMost = True

                End Try
            Case "ConfiguracionEscritorio"
                frmDesktop.Close()
                Try
                    If gfrmConfiguracionEscritorio Is Nothing OrElse gfrmConfiguracionEscritorio.IsDisposed Then
                        gfrmConfiguracionEscritorio = New configuraciondesktop
                        gfrmConfiguracionEscritorio.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConfiguracionEscritorio.Show()
                        gfrmConfiguracionEscritorio.TopMost = True
                    Else
                        gfrmConfiguracionEscritorio.Show()
                    End If
                Catch ex As Exception
                    gfrmConfiguracionEscritorio = Nothing
                    gfrmConfiguracionEscritorio = New configuraciondesktop
                    gfrmConfiguracionEscritorio.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConfiguracionEscritorio.Show()
                    gfrmConfiguracionEscritorio.TopMost = True

                End Try
            ' Same create-or-show pattern: Init only on creation, then Show and TopMost. Reusing
            ' the form just brings it forward.
            Case "Acerca de"
                frmDesktop.Close()
                Try
                    If gfrmacercade Is Nothing OrElse gfrmacercade.IsDisposed Then
                        gfrmacercade = New Acercade
                        gfrmacercade.MdiParent = Mod_valmelix.FPrincipal
                        gfrmacercade.Init()
                        gfrmacercade.Show()
                        gfrmacercade.TopMost = True
                    Else
                        gfrmacercade.Show()
                    End If
                Catch ex As Exception
                    gfrmacercade = Nothing
                    gfrmacercade = New Acercade
                    gfrmacercade.MdiParent = Mod_valmelix.FPrincipal
                    gfrmacercade.Init()
                    gfrmacercade.Show()
                    gfrmacercade.TopMost = True
                End Try
            ' The payment query window follows the same pattern. An open instance is shown as it
            ' is, without calling Init again.
            Case "PagoMuellaje"
                frmDesktop.Close()
                Try
                    If gfrmConsultaParaPagos Is Nothing OrElse gfrmConsultaParaPagos.IsDisposed Then
                        gfrmConsultaParaPagos = New pagoConsultas
                        gfrmConsultaParaPagos.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaParaPagos.Init()
                        gfrmConsultaParaPagos.Show()
                        gfrmConsultaParaPagos.TopMost = True
                    Else
                        gfrmConsultaParaPagos.Show()
                    End If
                Catch ex As Exception
                    gfrmConsultaParaPagos = Nothing
                    gfrmConsultaParaPagos = New pagoConsultas
                    gfrmConsultaParaPagos.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConsultaParaPagos.Init()
                    gfrmConsultaParaPagos.Show()
                    gfrmConsultaParaPagos.TopMost = True

                End Try
            ' The signature and directory configuration windows below are single instances reused
            ' while open.
            Case "ConfiguracionDeFirmas"
                frmDesktop.Close()
                Try
                    If gfrmConfiguracionDeFirmas Is Nothing OrElse gfrmConfiguracionDeFirmas.IsDisposed Then
                        gfrmConfiguracionDeFirmas = New configuracionDeFirmas
                        gfrmConfiguracionDeFirmas.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConfiguracionDeFirmas.Init()
                        gfrmConfiguracionDeFirmas.Show()
                        gfrmConfiguracionDeFirmas.TopMost = True
                    Else
                        gfrmConfiguracionDeFirmas.Show()
                    End If
                Catch ex As Exception
                    gfrmConfiguracionDeFirmas = Nothing
                    gfrmConfiguracionDeFirmas = New configuracionDeFirmas
                    gfrmConfiguracionDeFirmas.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConfiguracionDeFirmas.Init()
                    gfrmConfiguracionDeFirmas.Show()
                    gfrmConfiguracionDeFirmas.TopMost = True

                End Try
            Case "ConfiguracionDeDirectorios"
                frmDesktop.Close()
                Try
                    If gfrmConfiguracionDeDirectorios Is Nothing OrElse gfrmConfiguracionDeDirectorios.IsDisposed Then
                        gfrmConfiguracionDeDirectorios = New configuracionDeDirectorios
                        gfrmConfiguracionDeDirectorios.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConfiguracionDeDirectorios.Init()
                        gfrmConfiguracionDeDirectorios.Show()
                        gfrmConfiguracionDeDirectorios.TopMost = True
                    Else
                        gfrmConfiguracionDeDirectorios.Show()
                    End If
                Catch ex As Exception
                    gfrmConfiguracionDeDirectorios = Nothing
                    gfrmConfiguracionDeDirectorios = New configuracionDeDirectorios
                    gfrmConfiguracionDeDirectorios.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConfiguracionDeDirectorios.Init()
                    gfrmConfiguracionDeDirectorios.Show()
                    gfrmConfiguracionDeDirectorios.TopMost = True

                End Try
            ' The URL is looked up before the desktop form closes. When buscarWsURL returns "",
            ' nothing opens, but the desktop has already been closed. The constructor receives the
            ' current field value, which is Nothing or a disposed instance.
            Case "ConsultasCFD"
                strUrl = buscarWsURL("CFD")
                frmDesktop.Close()
                If Not strUrl = "" Then
                    Try
                        If gfrmwebbrowser Is Nothing OrElse gfrmwebbrowser.IsDisposed Then
                            gfrmwebbrowser = New webbrowser(strUrl, gfrmwebbrowser)
                            gfrmwebbrowser.MdiParent = Mod_valmelix.FPrincipal
                            gfrmwebbrowser.Show()
                            gfrmwebbrowser.TopMost = True
                        Else
                            gfrmwebbrowser.Show()
                        End If
                    Catch ex As Exception
                        gfrmwebbrowser = New webbrowser(strUrl, gfrmwebbrowser)
                        gfrmwebbrowser.MdiParent = Mod_valmelix.FPrincipal
                        gfrmwebbrowser.Show()
                        gfrmwebbrowser.TopMost = True
                    End Try

                End If
            ' The historic-ships page uses gfrmConsultaHistoricowebbrowser, the same field as
            ' "EdoCtaPuerto".
            Case "consultashistoricobuques"
                frmDesktop.Close()
                strUrl = buscarWsURL("PROGRAMADOSHISTORIA")
                If Not strUrl = "" Then
                    Try
                        If gfrmConsultaHistoricowebbrowser Is Nothing OrElse gfrmConsultaHistoricowebbrowser.IsDisposed Then
                            gfrmConsultaHistoricowebbrowser = New webbrowser(strUrl, gfrmConsultaHistoricowebbrowser)
                            gfrmConsultaHistoricowebbrowser.MdiParent = Mod_valmelix.FPrincipal
                            gfrmConsultaHistoricowebbrowser.Show()
                            gfrmConsultaHistoricowebbrowser.TopMost = True
                        Else
                            gfrmConsultaHistoricowebbrowser.Show()
                        End If
                    Catch ex As Exception
                        gfrmConsultaHistoricowebbrowser = New webbrowser(strUrl, gfrmConsultaHistoricowebbrowser)
                        gfrmConsultaHistoricowebbrowser.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaHistoricowebbrowser.Show()
                        gfrmConsultaHistoricowebbrowser.TopMost = True

                    End Try
                End If
            Case "EdoCtaPuerto"
                frmDesktop.Close()
                ' The base URL from buscarWsURL gets "?naviera=" plus the user's sip_naviera
                ' appended. For example, base B and naviera N give "B?naviera=N". Because the
                ' suffix is always added, strUrl is never empty: an empty lookup still yields
                ' "?naviera=N", and the check below always passes.
                strUrl = buscarWsURL("ESTADOCUENTA") & "?naviera=" & PAR_DatosUsuario.sip_naviera
                If Not strUrl = "" Then
                    Try
                        If gfrmConsultaHistoricowebbrowser Is Nothing OrElse gfrmConsultaHistoricowebbrowser.IsDisposed Then
                            gfrmConsultaHistoricowebbrowser = New webbrowser(strUrl, gfrmConsultaHistoricowebbrowser)
                            gfrmConsultaHistoricowebbrowser.MdiParent = Mod_valmelix.FPrincipal
                            gfrmConsultaHistoricowebbrowser.Show()
                            gfrmConsultaHistoricowebbrowser.TopMost = True
                        Else
                            gfrmConsultaHistoricowebbrowser.Show()
                        End If
                    Catch ex As Exception
                        gfrmConsultaHistoricowebbrowser = New webbrowser(strUrl, gfrmConsultaHistoricowebbrowser)
                        gfrmConsultaHistoricowebbrowser.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaHistoricowebbrowser.Show()
                        gfrmConsultaHistoricowebbrowser.TopMost = True

                    End Try
                End If
            ' There is no Try here, so an exception while building or showing BuquesProgGrafica
            ' leaves this handler.
            Case "consultasocupacionpuerto"
                frmDesktop.Close()
                If gfrmBuquesProgGrafica Is Nothing OrElse gfrmBuquesProgGrafica.IsDisposed Then
                    gfrmBuquesProgGrafica = New BuquesProgGrafica
                    gfrmBuquesProgGrafica.MdiParent = Mod_valmelix.FPrincipal
                    gfrmBuquesProgGrafica.Show()
                    gfrmBuquesProgGrafica.TopMost = True
                Else
                    gfrmBuquesProgGrafica.Show()
                End If
            Case "ConsultasProgrmacionBuques"
                frmDesktop.Close()
                Try
                    If gfrmBuquesProgramacion Is Nothing OrElse gfrmBuquesProgramacion.IsDisposed Then
                        gfrmBuquesProgramacion = New BuquesProgramacion
                        gfrmBuquesProgramacion.MdiParent = Mod_valmelix.FPrincipal
                        gfrmBuquesProgramacion.Show()
                        gfrmBuquesProgramacion.TopMost = True
                    Else
                        gfrmBuquesProgramacion.Show()

                    End If

                Catch ex As Exception
                    gfrmBuquesProgramacion = New BuquesProgramacion
                    gfrmBuquesProgramacion.MdiParent = Mod_valmelix.FPrincipal
                    gfrmBuquesProgramacion.Show()
                    gfrmBuquesProgramacion.TopMost = True


                End Try
            ' A new listing form is created on each click and not stored in a field, so several
            ' copies can be open at once.
            Case "SolInfraestructura"
                Dim gfrmInfra As New BuquesSolInfraestructura.documentoSolInfraListado
                frmDesktop.Close()
                gfrmInfra.MdiParent = Mod_valmelix.FPrincipal
                gfrmInfra.Show()
                gfrmInfra.TopMost = True
            ' TopMost is set to False here, unlike the other windows. The live form is passed to
            ' Init again before Show, so it restarts as a new notice.
            Case "AvisoArribo"
                frmDesktop.Close()
                Try
                    If gfrmAvisoArribo Is Nothing OrElse gfrmAvisoArribo.IsDisposed Then
                        gfrmAvisoArribo = New documentoAvisoArribo
                        gfrmAvisoArribo.TopMost = False
                        gfrmAvisoArribo.MdiParent = Mod_valmelix.FPrincipal
                        gfrmAvisoArribo.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmAvisoArribo.Show()
                    Else
                        gfrmAvisoArribo.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmAvisoArribo.Show()
                    End If
                Catch ex As Exception
                    gfrmAvisoArribo = Nothing
                    gfrmAvisoArribo = New documentoAvisoArribo
                    gfrmAvisoArribo.MdiParent = Mod_valmelix.FPrincipal
                    gfrmAvisoArribo.TopMost = False
                    gfrmAvisoArribo.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmAvisoArribo.Show()

                End Try
            ' Reuse also calls Init again with the Nuevo state, so the open window is reset on
            ' each click.
            Case "ModificacionProgramacion"
                frmDesktop.Close()
                Try
                    If gfrmModificacionProgramacion Is Nothing OrElse gfrmModificacionProgramacion.IsDisposed Then
                        gfrmModificacionProgramacion = New documentoModProgramacion
                        gfrmModificacionProgramacion.MdiParent = Mod_valmelix.FPrincipal
                        gfrmModificacionProgramacion.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmModificacionProgramacion.Show()
                        gfrmModificacionProgramacion.TopMost = True
                    Else
                        gfrmModificacionProgramacion.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmModificacionProgramacion.Show()
                    End If
                Catch ex As Exception
                    gfrmModificacionProgramacion = Nothing
                    gfrmModificacionProgramacion = New documentoModProgramacion
                    gfrmModificacionProgramacion.MdiParent = Mod_valmelix.FPrincipal
                    gfrmModificacionProgramacion.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmModificacionProgramacion.Show()
                    gfrmModificacionProgramacion.TopMost = True

                End Try
            ' Same reset-on-reuse pattern as the notice and programming-change windows.
            Case "SAM M3"
                frmDesktop.Close()
                Try
                    If gfrmMensajeSamm3 Is Nothing OrElse gfrmMensajeSamm3.IsDisposed Then
                        gfrmMensajeSamm3 = New documentoMensajeSAM
                        gfrmMensajeSamm3.MdiParent = Mod_valmelix.FPrincipal
                        gfrmMensajeSamm3.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmMensajeSamm3.Show()
                        gfrmMensajeSamm3.TopMost = True
                    Else
                        gfrmMensajeSamm3.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmMensajeSamm3.Show()
                    End If
                Catch ex As Exception
                    gfrmMensajeSamm3 = Nothing
                    gfrmMensajeSamm3 = New documentoMensajeSAM
                    gfrmMensajeSamm3.MdiParent = Mod_valmelix.FPrincipal
                    gfrmMensajeSamm3.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmMensajeSamm3.Show()
                    gfrmMensajeSamm3.TopMost = True

                End Try
            Case "PlaneaciondeBuques"
                frmDesktop.Close()
                Try
                    If gfrmPlaneacionBuques Is Nothing OrElse gfrmPlaneacionBuques.IsDisposed Then
                        gfrmPlaneacionBuques = New documentoPlaneacion
                        gfrmPlaneacionBuques.MdiParent = Mod_valmelix.FPrincipal
                        ' The role comes from PAR_ControlMensajes, which Principal_Load fills
                        ' before anything else. Init runs only when the form is created; an open
                        ' planning window is just shown.
                        gfrmPlaneacionBuques.Init(enumEstadoDeDocumento.Nuevo, Mod_valmelix.PAR_ControlMensajes.RolesUsuarioOperador, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmPlaneacionBuques.Show()
                        gfrmPlaneacionBuques.TopMost = True
                    Else
                        gfrmPlaneacionBuques.Show()
                    End If
                Catch ex As Exception
                    gfrmPlaneacionBuques = New documentoPlaneacion
                    gfrmPlaneacionBuques.MdiParent = Mod_valmelix.FPrincipal
                    gfrmPlaneacionBuques.Init(enumEstadoDeDocumento.Nuevo, Mod_valmelix.PAR_ControlMensajes.RolesUsuarioOperador, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmPlaneacionBuques.Show()
                    gfrmPlaneacionBuques.TopMost = True

                End Try
            Case "EstadisticaBuquesCaptura"
                frmDesktop.Close()
                Try
                    If gfrmEstadisticaBuquesCaptura Is Nothing OrElse gfrmEstadisticaBuquesCaptura.IsDisposed Then
                        gfrmEstadisticaBuquesCaptura = New BuquesOperacionBuques
                        gfrmEstadisticaBuquesCaptura.MdiParent = Mod_valmelix.FPrincipal
                        ' Captures start in the Nuevo state with 0 as the second argument, and
                        ' only on creation.
                        gfrmEstadisticaBuquesCaptura.Init(enumEstadoDeDocumento.Nuevo, 0)
                        gfrmEstadisticaBuquesCaptura.Show()
                        gfrmEstadisticaBuquesCaptura.TopMost = True
                    Else
                        gfrmEstadisticaBuquesCaptura.Show()
                    End If
                Catch ex As Exception
                    gfrmEstadisticaBuquesCaptura = New BuquesOperacionBuques
                    gfrmEstadisticaBuquesCaptura.MdiParent = Mod_valmelix.FPrincipal
                    gfrmEstadisticaBuquesCaptura.Init(enumEstadoDeDocumento.Nuevo, 0)
                    gfrmEstadisticaBuquesCaptura.Show()
                    gfrmEstadisticaBuquesCaptura.TopMost = True
                End Try
            ' The statistics query window is created without Init. An open one is shown as it is.
            Case "EstadisticaBuquesConsulta"
                frmDesktop.Close()
                Try
                    If gfrmEstadisticaBuquesConsulta Is Nothing OrElse gfrmEstadisticaBuquesConsulta.IsDisposed Then
                        gfrmEstadisticaBuquesConsulta = New BuquesOperacionConsulta
                        gfrmEstadisticaBuquesConsulta.MdiParent = Mod_valmelix.FPrincipal
                        gfrmEstadisticaBuquesConsulta.Show()
                        gfrmEstadisticaBuquesConsulta.TopMost = True
                    Else
                        gfrmEstadisticaBuquesConsulta.Show()
                    End If
                Catch ex As Exception
                    gfrmEstadisticaBuquesConsulta = New BuquesOperacionConsulta
                    gfrmEstadisticaBuquesConsulta.MdiParent = Mod_valmelix.FPrincipal
                    gfrmEstadisticaBuquesConsulta.Show()
                    gfrmEstadisticaBuquesConsulta.TopMost = True
                End Try
            ' A separate AduanaConsultaDocumento is created on each click, with Init, and never
            ' stored. The shared gfrmCodeBar that Ctrl+F12 and "Supervisor de Ingresos" show is a
            ' different instance and is never passed to Init.
            Case "supervisor"
                Dim gfrmSupervisor As New AduanaConsultaDocumento
                frmDesktop.Close()
                gfrmSupervisor.MdiParent = Mod_valmelix.FPrincipal
                ' Here and in the customs cases below, Init gets 100, then a per-document number,
                ' then 1, 0, Nothing, 0. Only the second argument changes between cases. It is 13
                ' here and also for "Traspaleo".
                gfrmSupervisor.Init(100, 13, 1, 0, Nothing, 0)
                gfrmSupervisor.Show()
                gfrmSupervisor.TopMost = True
            Case "EntradaEquipoComputo"
                ' Each customs document below is a new, unstored instance per click. Closing the
                ' desktop form first keeps it from staying open behind the new window.
                Dim gfrmDocumento As New AduanaComputo.documentoComputo
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 11, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True

            Case "Traspaleo"
                Dim gfrmDocumento As New AduanaTraspaleo.documentoAduanaMultTraspaleo
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 13, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "EntradaHerramientas"
                Dim gfrmDocumento As New AduanaEntradaHerramienta.DocumentoHerramientas
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 12, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "Avituallamiento"
                Dim gfrmDocumento As New AduanaAvituallamiento.DocumentoAvituallamiento
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 14, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True

            Case "Toma de Muestras"
                Dim gfrmDocumento As New AduanaTomaMuestras.DocumentoTomaMuestras
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 16, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "Revisión de Equipaje"
                ' Goes through llamaFormaAduanaMultiple, which keeps one documentoAduanaMult
                ' instance, unlike the one-off forms around it.
                llamaFormaAduanaMultiple(enumEstadoDeDocumento.Nuevo, enumRolesUsuario.Operador, enumTipoDocumento.RevisionEquipaje, enumAccionesDeDocumento.SinAccion)

            ' This case and "Etiquetado" do not close the desktop form, so it stays open behind
            ' the new window.
            Case "Embarqueydesembarque"
                Dim gfrmDocumento As New AduanaEmbarqueDesembarque.DocumentoEmbarqueDesembarque
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 18, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "Etiquetado"
                Dim gfrmEtiquetado As New AduanaEtiquetado.documentoAduanaMultEtiquetados
                gfrmEtiquetado.MdiParent = Mod_valmelix.FPrincipal
                gfrmEtiquetado.Init(100, 9, 1, 0, Nothing, 0)
                gfrmEtiquetado.Show()
                gfrmEtiquetado.TopMost = True

            Case "ESSellos"
                Dim gfrmesSellos As New AduanaSellos.documentoAduanaSellos
                frmDesktop.Close()
                gfrmesSellos.MdiParent = Mod_valmelix.FPrincipal
                gfrmesSellos.Init(100, 24, 1, 0, Nothing, 0)
                gfrmesSellos.Show()
                gfrmesSellos.TopMost = True
            Case "DespachoLugarDistinto"
                Dim gfrmDocumento As New AduanaDespachoXDistinto.DocumentoDespachoXDistinto
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 22, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "ContenedoresVacios"
                Dim gfrmDocumento As New AduanaContenedoresVacios.DocumentoAduanaContVacios
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 27, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "SuministroCombustible"
                Dim gfrmDocumento As New AduanaSuministroCombustible.documentoAduanaMultSuministro
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 25, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "MermasDesperdicios"
                Dim gfrmDocumento As New AduanaMermasDesperdicios.DocumentoMermasDesperdicios
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 23, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            Case "CambioConsignacion"
                Dim gfrmDocumento As New CambioConsignacion.cambioConsignacion
                frmDesktop.Close()
                gfrmDocumento.MdiParent = Mod_valmelix.FPrincipal
                gfrmDocumento.Init(100, 15, 1, 0, Nothing, 0)
                gfrmDocumento.Show()
                gfrmDocumento.TopMost = True
            ' Same effect as Ctrl+F12: it shows the shared gfrmCodeBar without calling Init.
            Case "Supervisor de Ingresos"
                frmDesktop.Close()
                Try
                    If gfrmCodeBar Is Nothing OrElse gfrmCodeBar.IsDisposed Then
                        gfrmCodeBar = New AduanaConsultaDocumento
                        gfrmCodeBar.MdiParent = Mod_valmelix.FPrincipal


                        gfrmCodeBar.Show()
                        gfrmCodeBar.TopMost = True
                    Else
                        gfrmCodeBar.Show()

                    End If
                Catch ex As Exception
                    gfrmCodeBar = Nothing
                    gfrmCodeBar = New AduanaConsultaDocumento
                    gfrmCodeBar.MdiParent = Mod_valmelix.FPrincipal
                    gfrmCodeBar.Show()
                    gfrmCodeBar.TopMost = True

                End Try

            ' The live form is passed to Init again before each Show, resetting it to a new access
            ' form.
            Case "FormatoUnicoDeAccesoAlPuerto"
                frmDesktop.Close()
                Try
                    If gfrmFormatoUnico Is Nothing OrElse gfrmFormatoUnico.IsDisposed Then
                        gfrmFormatoUnico = New documentoFormatoUnico
                        gfrmFormatoUnico.MdiParent = Mod_valmelix.FPrincipal
                        gfrmFormatoUnico.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmFormatoUnico.Show()
                        gfrmFormatoUnico.TopMost = True

                    Else
                        gfrmFormatoUnico.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmFormatoUnico.Show()
                    End If
                Catch ex As Exception
                    gfrmFormatoUnico = Nothing
                    gfrmFormatoUnico = New documentoFormatoUnico
                    gfrmFormatoUnico.MdiParent = Mod_valmelix.FPrincipal
                    gfrmFormatoUnico.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmFormatoUnico.Show()
                    gfrmFormatoUnico.TopMost = True
                End Try
            ' The harbor-master documents, "Acta De Programacion" and "OrdenCompra" create a new
            ' instance per click, with the same Init argument pattern, and do not close the
            ' desktop form.
            Case "Permiso De Salida"
                Dim gfrmPermisoSalida As New CapitaniaPermisoSalida.capitaniaPermisoSalida
                gfrmPermisoSalida.MdiParent = Mod_valmelix.FPrincipal
                gfrmPermisoSalida.Init(100, 31, 1, 0, Nothing, 0)
                gfrmPermisoSalida.Show()
                gfrmPermisoSalida.TopMost = True
            Case "Permiso De Fondeo"
                Dim gfrmPermisoFondeo As New CapitaniaPermisoFondeo.documentoCapitaniaPermisoFondeo
                gfrmPermisoFondeo.MdiParent = Mod_valmelix.FPrincipal
                gfrmPermisoFondeo.Init(100, 28, 1, 0, Nothing, 0)
                gfrmPermisoFondeo.Show()
                gfrmPermisoFondeo.TopMost = True
            Case "Permiso De Movimiento"
                Dim gfrmPermisoMovimiento As New CapitaniaPermisoMovimiento.documentoCapitaniaPermisoMovimiento
                gfrmPermisoMovimiento.MdiParent = Mod_valmelix.FPrincipal
                gfrmPermisoMovimiento.Init(100, 6, 1, 0, Nothing, 0)
                gfrmPermisoMovimiento.Show()
                gfrmPermisoMovimiento.TopMost = True
            Case "Permiso De Entrada"
                Dim gfrmPermisoEntrada As New CapitaniaPermisoEntrada.documentoCapitaniaPermisoEntrada
                gfrmPermisoEntrada.MdiParent = Mod_valmelix.FPrincipal
                gfrmPermisoEntrada.Init(100, 30, 1, 0, Nothing, 0)
                gfrmPermisoEntrada.Show()
                gfrmPermisoEntrada.TopMost = True
            Case "Carta De No Adeudo"
                Dim gfrmNoAdeudo As New CapitaniaCartaNoAdeudo.documentoCapitaniaNoAdeudo
                gfrmNoAdeudo.MdiParent = Mod_valmelix.FPrincipal
                gfrmNoAdeudo.Init(100, 29, 1, 0, Nothing, 0)
                gfrmNoAdeudo.Show()
                gfrmNoAdeudo.TopMost = True
            Case "Acta De Programacion"
                Dim gfrmActaProgramacion As New ActaProgramacion.actaProgramacion
                gfrmActaProgramacion.MdiParent = Mod_valmelix.FPrincipal
                gfrmActaProgramacion.Init(100, 33, 1, 0, Nothing, 0)
                gfrmActaProgramacion.Show()
                gfrmActaProgramacion.TopMost = True
            Case "OrdenCompra"
                Dim gfrmOrdenCompra As New OrdenCompra.ordencompra
                gfrmOrdenCompra.MdiParent = Mod_valmelix.FPrincipal
                gfrmOrdenCompra.Init(100, 35, 1, 0, Nothing, 0)
                gfrmOrdenCompra.Show()
                gfrmOrdenCompra.TopMost = True


        End Select

    End Sub
    ''' <summary>
    ''' Opens or re-shows the single gfrmAduanaMultiple. Init receives the state, then the document
    ''' type, then the role, which is not the order of this method's parameters. Init runs only when
    ''' the form is created, so a later call with another document type shows the window configured
    ''' by the first call. The only caller here passes RevisionEquipaje.
    ''' </summary>
    Private Sub llamaFormaAduanaMultiple(ByVal penumEstadoDeDocumento As enumEstadoDeDocumento, ByVal penumRolesUsuario As enumRolesUsuario, ByVal pEnumTipoDocumento As enumTipoDocumento, Optional ByVal penumAccionInicialDeDocumento As enumAccionesDeDocumento = enumAccionesDeDocumento.SinAccion)
        frmDesktop.Close()
        Try

            If gfrmAduanaMultiple Is Nothing OrElse gfrmAduanaMultiple.IsDisposed Then
                gfrmAduanaMultiple = New documentoAduanaMult
                gfrmAduanaMultiple.MdiParent = FPrincipal
                gfrmAduanaMultiple.Init(penumEstadoDeDocumento, pEnumTipoDocumento, penumRolesUsuario, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                gfrmAduanaMultiple.Show()
                gfrmAduanaMultiple.TopMost = True
            Else
                gfrmAduanaMultiple.Show()

            End If

        Catch ex As Exception
            ' The Catch builds a new instance without clearing the field first. The previous one,
            ' if any, is not closed.
            gfrmAduanaMultiple = New documentoAduanaMult
            gfrmAduanaMultiple.MdiParent = FPrincipal
            gfrmAduanaMultiple.Init(penumEstadoDeDocumento, pEnumTipoDocumento, penumRolesUsuario, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
            gfrmAduanaMultiple.Show()
            gfrmAduanaMultiple.TopMost = True

        End Try
    End Sub
    ''' <summary>
    ''' Explorer-bar version of the menu. It tests only Is Nothing, so a window the user has closed
    ''' keeps a disposed reference. Show on a disposed form throws, and in the cases wrapped in a
    ''' Try the Catch then builds a new instance. That Catch is the path that reopens a closed
    ''' window.
    ''' </summary>
    Private Sub expbarExplorador_ItemClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinExplorerBar.ItemEventArgs)
        Dim strUrl As String = ""
        Select Case (e.Item.Key)
            Case "Modificación Programación"
                frmDesktop.Close()
                Try
                    If gfrmModificacionProgramacion Is Nothing Then
                        gfrmModificacionProgramacion = New documentoModProgramacion
                        gfrmModificacionProgramacion.MdiParent = Mod_valmelix.FPrincipal
                        gfrmModificacionProgramacion.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmModificacionProgramacion.Show()
                        gfrmModificacionProgramacion.TopMost = True
                    Else
                        gfrmModificacionProgramacion.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmModificacionProgramacion.Show()
                    End If
                Catch ex As Exception
                    gfrmModificacionProgramacion = Nothing
                    gfrmModificacionProgramacion = New documentoModProgramacion
                    gfrmModificacionProgramacion.MdiParent = Mod_valmelix.FPrincipal
                    gfrmModificacionProgramacion.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmModificacionProgramacion.Show()
                    gfrmModificacionProgramacion.TopMost = True

                End Try
            Case "SAM M3"
                frmDesktop.Close()
                Try
                    If gfrmMensajeSamm3 Is Nothing Then
                        gfrmMensajeSamm3 = New documentoMensajeSAM
                        gfrmMensajeSamm3.MdiParent = Mod_valmelix.FPrincipal
                        gfrmMensajeSamm3.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmMensajeSamm3.Show()
                        gfrmMensajeSamm3.TopMost = True
                    Else
                        gfrmMensajeSamm3.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmMensajeSamm3.Show()
                    End If
                Catch ex As Exception
                    gfrmMensajeSamm3 = Nothing
                    gfrmMensajeSamm3 = New documentoMensajeSAM
                    gfrmMensajeSamm3.MdiParent = Mod_valmelix.FPrincipal
                    gfrmMensajeSamm3.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmMensajeSamm3.Show()
                    gfrmMensajeSamm3.TopMost = True

                End Try
            ' "Buques", "Aduana", "Pagos" and "InfoInicio" do nothing.
            Case "Buques"
            Case "Aduana"
            Case "CargaDespositoExportacion"
                frmDesktop.Close()
                Try
                    If gfrmSolicitudMultiple Is Nothing Then
                        gfrmSolicitudMultiple = New documentoSolMultiple
                        gfrmSolicitudMultiple.MdiParent = Mod_valmelix.FPrincipal
                        gfrmSolicitudMultiple.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmSolicitudMultiple.Show()
                        gfrmSolicitudMultiple.TopMost = True
                    Else
                        gfrmSolicitudMultiple.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmSolicitudMultiple.Show()

                    End If

                Catch ex As Exception
                    gfrmSolicitudMultiple = Nothing
                    gfrmSolicitudMultiple = New documentoSolMultiple
                    gfrmSolicitudMultiple.MdiParent = Mod_valmelix.FPrincipal
                    gfrmSolicitudMultiple.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmSolicitudMultiple.Show()
                    gfrmSolicitudMultiple.TopMost = True

                End Try
            Case "Pagos"
            Case "InfoInicio"

            ' Both keys here initialize the window with "consultas", including the Pago key,
            ' unlike the toolbar handler, which picks "pagos" for it.
            Case "ConsultaDocumentos", "ConsultaDocumentosPago"
                frmDesktop.Close()
                Try
                    If gfrmConsultaDocumentosAv Is Nothing Then
                        gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                        gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaDocumentosAv.Init("consultas")
                        gfrmConsultaDocumentosAv.Show()
                        gfrmConsultaDocumentosAv.TopMost = True
                    Else
                        gfrmConsultaDocumentosAv.Show()
                    End If
                Catch ex As Exception
                    ' Botón para llamar la consulta de documentos,
                    gfrmConsultaDocumentosAv = Nothing
                    gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                    gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConsultaDocumentosAv.Init("consultas")
                    gfrmConsultaDocumentosAv.Show()
                    gfrmConsultaDocumentosAv.TopMost = True

                End Try
            ' "ConsultasProgramacion" and "ConsultasOcupacionMuelles" both open the shared
            ' BuquesProgGrafica. With no Try, reopening it after the user has closed it throws out
            ' of this handler.
            Case "ConsultasProgramacion"
                frmDesktop.Close()
                If gfrmBuquesProgGrafica Is Nothing Then
                    gfrmBuquesProgGrafica = New BuquesProgGrafica
                    gfrmBuquesProgGrafica.MdiParent = Mod_valmelix.FPrincipal
                    gfrmBuquesProgGrafica.Show()
                    gfrmBuquesProgGrafica.TopMost = True
                Else
                    gfrmBuquesProgGrafica.Show()
                End If
            Case "ConsultasOcupacionMuelles"
                frmDesktop.Close()
                If gfrmBuquesProgGrafica Is Nothing Then
                    gfrmBuquesProgGrafica = New BuquesProgGrafica
                    gfrmBuquesProgGrafica.MdiParent = Mod_valmelix.FPrincipal
                    gfrmBuquesProgGrafica.Show()
                    gfrmBuquesProgGrafica.TopMost = True
                Else
                    gfrmBuquesProgGrafica.Show()
                End If

            ' Unlike the toolbar version, there is no check for an empty URL here, so the browser
            ' form is built with whatever buscarWsURL returns.
            Case "ConsultasCFD"
                strUrl = buscarWsURL("CFD")
                frmDesktop.Close()
                Try
                    If gfrmwebbrowser Is Nothing Then
                        gfrmwebbrowser = New webbrowser(strUrl, gfrmwebbrowser)
                        gfrmwebbrowser.MdiParent = Mod_valmelix.FPrincipal
                        gfrmwebbrowser.Show()
                        gfrmwebbrowser.TopMost = True
                    Else
                        gfrmwebbrowser.Show()
                    End If
                Catch ex As Exception
                    gfrmwebbrowser = New webbrowser(strUrl, gfrmwebbrowser)
                    gfrmwebbrowser.MdiParent = Mod_valmelix.FPrincipal
                    gfrmwebbrowser.Show()
                    gfrmwebbrowser.TopMost = True

                End Try
            Case "CargaConsultaSolMult"
                frmDesktop.Close()
                Try
                    If gfrmConsultaDocumentosAv Is Nothing Then
                        gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                        gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaDocumentosAv.Init("soliciutdesmultiples")
                        gfrmConsultaDocumentosAv.Show()
                        gfrmConsultaDocumentosAv.TopMost = True
                    Else
                        gfrmConsultaDocumentosAv.Show()
                    End If

                Catch ex As Exception
                    gfrmConsultaDocumentosAv = Nothing
                    gfrmConsultaDocumentosAv = New documentoConsultasAvanzadas
                    gfrmConsultaDocumentosAv.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConsultaDocumentosAv.Init("soliciutdesmultiples")
                    gfrmConsultaDocumentosAv.Show()
                    gfrmConsultaDocumentosAv.TopMost = True

                End Try
            ' Shares gfrmConsultaHistoricowebbrowser with the toolbar's history and account
            ' statement actions, so an open instance is shown with its original URL.
            Case "ConsultasHistoricoBuques"
                frmDesktop.Close()
                strUrl = buscarWsURL("PROGRAMADOSHISTORIA")
                Try
                    If gfrmConsultaHistoricowebbrowser Is Nothing Then
                        gfrmConsultaHistoricowebbrowser = New webbrowser(strUrl, gfrmConsultaHistoricowebbrowser)
                        gfrmConsultaHistoricowebbrowser.MdiParent = Mod_valmelix.FPrincipal
                        gfrmConsultaHistoricowebbrowser.Show()
                        gfrmConsultaHistoricowebbrowser.TopMost = True
                    Else
                        gfrmConsultaHistoricowebbrowser.Show()
                    End If
                Catch ex As Exception
                    gfrmConsultaHistoricowebbrowser = New webbrowser(strUrl, gfrmConsultaHistoricowebbrowser)
                    gfrmConsultaHistoricowebbrowser.MdiParent = Mod_valmelix.FPrincipal
                    gfrmConsultaHistoricowebbrowser.Show()
                    gfrmConsultaHistoricowebbrowser.TopMost = True

                End Try
            ' No Init here, unlike the toolbar's Init(Nuevo, 0). With no Try, a closed instance
            ' makes Show throw out of the handler; the same holds for the statistics query below.
            Case "EstadisticaBuquesCaptura"
                frmDesktop.Close()
                If gfrmEstadisticaBuquesCaptura Is Nothing Then
                    gfrmEstadisticaBuquesCaptura = New BuquesOperacionBuques
                    gfrmEstadisticaBuquesCaptura.MdiParent = Mod_valmelix.FPrincipal
                    gfrmEstadisticaBuquesCaptura.Show()
                    gfrmEstadisticaBuquesCaptura.TopMost = True
                Else
                    gfrmEstadisticaBuquesCaptura.Show()
                End If
            Case "EstadisticaBuquesConsulta"
                frmDesktop.Close()
                If gfrmEstadisticaBuquesConsulta Is Nothing Then
                    gfrmEstadisticaBuquesConsulta = New BuquesOperacionConsulta
                    gfrmEstadisticaBuquesConsulta.MdiParent = Mod_valmelix.FPrincipal
                    gfrmEstadisticaBuquesConsulta.Show()
                    gfrmEstadisticaBuquesConsulta.TopMost = True
                Else
                    gfrmEstadisticaBuquesConsulta.Show()
                End If
            ' Reuse calls Init again with the Nuevo state, as in the toolbar handler, so the open
            ' access form is reset.
            Case "FormatoUnicoDeAccesoAlPuerto"
                frmDesktop.Close()
                Try
                    If gfrmFormatoUnico Is Nothing Then
                        gfrmFormatoUnico = New documentoFormatoUnico
                        gfrmFormatoUnico.MdiParent = Mod_valmelix.FPrincipal
                        gfrmFormatoUnico.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmFormatoUnico.Show()
                        gfrmFormatoUnico.TopMost = True
                    Else
                        gfrmFormatoUnico.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                        gfrmFormatoUnico.Show()
                    End If
                Catch ex As Exception
                    gfrmFormatoUnico = Nothing
                    gfrmFormatoUnico = New documentoFormatoUnico
                    gfrmFormatoUnico.MdiParent = Mod_valmelix.FPrincipal
                    gfrmFormatoUnico.Init(enumEstadoDeDocumento.Nuevo, Nothing, Nothing, enumAccionesDeDocumento.SinAccion)
                    gfrmFormatoUnico.Show()
                    gfrmFormatoUnico.TopMost = True
                End Try
        End Select

    End Sub

#End Region


End Class
