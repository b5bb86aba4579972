' Signs a user in: the typed user name and password are sent, encrypted, to a validation web
' service, and the decrypted answer is stored in the Mod_valmelix globals and mirrored field by
' field into the parallel MdlGeneralesEX globals. The company roles then set module flags, the
' ribbon's Principal tab is enabled, and tools are switched on one by one from the user's
' permission list. Two XML files beside the executable are then consulted: configuracionLocal.xml
' decides whether the desktop form opens and records companies not yet listed, and
' configuracion.xml decides whether the catalog and about forms open. The form closes itself only
' at the end of that sequence; an exception reaching the outer handler leaves it open with a
' message.
Imports VALMELIX.WSEDIV2Control
Imports VALMELIX.WsConfiguracion
Imports System.IO

Public Class FrmLogin

    Public dsC As New DS_Fondeados()
    Public clasecatalogo() As WSEDIV2Catalogos.Navieras


    ''' <summary>
    ''' Clears the module's reference to this form on every close, whether it comes from BtnSalir,
    ''' from a completed login or from the window's own close box.
    ''' </summary>
    Private Sub FrmLogin_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Mod_valmelix.PfLogin = Nothing
    End Sub
    Public Sub Init()

    End Sub
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        ' Closing first raises FormClosed, so PfLogin is cleared before the whole application is
        ' shut down.
        Me.Close()
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Runs the whole login sequence in a fixed order: validate, copy into both global sets, set
    ''' role flags, enable ribbon tools, then apply permissions, then the local files. The
    ''' permission step must follow the ribbon step, because toolHabilitar only ever enables and
    ''' would otherwise be overridden.
    ''' </summary>
    Private Sub validaEntrada()

        Dim pdcuantos, i As Decimal
        i = 0
        pdcuantos = 0
        Dim frc As DS_configuracionLocal = New DS_configuracionLocal()
        Dim wurl As DS_configuracion = New DS_configuracion()
        Dim a As System.Text.ASCIIEncoding = New System.Text.ASCIIEncoding()

        Dim frows As DataRow = Nothing
        Dim clave As String = ""
        Dim n As Integer

        Try
            lblcatalogos.Visible = True
            Dim pValidar As WSEDIV2Control.ValidaUsuario = Nothing

            ' The loop body runs a single time. Any exception inside it is caught below and only
            ' clears pValidar, so the steps after Next still run with whatever PAR_ValidaUsuario
            ' then holds.
            For ii As Integer = 1 To 1
                Try
                    pValidar = Mod_valmelix.WS_WSEDIV2Control.ValidaUsuarios(mdlGenerales.Encriptado(Me.txtusuario.Text.Trim, clave), mdlGenerales.Encriptado(Me.TxtClave.Text.Trim, clave))
                    Mod_valmelix.PAR_ValidaUsuario = CType(mdlGenerales.DesEncriptaClaseValidaUsuario(pValidar, clave), WSEDIV2Control.ValidaUsuario)

                    ' Fresh MdlGeneralesEX objects are built on each login and filled from the
                    ' just-decrypted Mod_valmelix answer, so both global sets describe the same
                    ' user.
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario = New MdlGeneralesEX.WSEDIV2Control.ValidaUsuario
                    MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario = New MdlGeneralesEX.WSEDIV2ControlEJB.ClsValidaUsuario()

                    ' ReDim with Length - 1 gives the copy exactly as many slots as the source;
                    ' for example, 3 company roles give indexes 0 to 2, and the loop fills each
                    ' slot with a new object.
                    ReDim MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol.Length - 1)
                    For n = 0 To Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol.Length - 1
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(n) = New MdlGeneralesEX.WSEDIV2Control.EmpresaRoles
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(n).nidempresa = Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(n).nidempresa
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(n).nidrol = Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(n).nidrol
                    Next

                    ReDim MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol.Length - 1)
                    For n = 0 To Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol.Length - 1
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(n) = New MdlGeneralesEX.WSEDIV2Control.UsuarioRol
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(n).nidpermisos = Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(n).nidpermisos
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(n).nidusuarios = Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(n).nidusuarios
                    Next


                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.NEmpresa = Mod_valmelix.PAR_ValidaUsuario.NEmpresa
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.NUsuario = Mod_valmelix.PAR_ValidaUsuario.NUsuario
                    ' pass is cloned only when present; otherwise the copy keeps its default.
                    If Not Mod_valmelix.PAR_ValidaUsuario.pass Is Nothing Then MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.pass = Mod_valmelix.PAR_ValidaUsuario.pass.Clone
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.patente = Mod_valmelix.PAR_ValidaUsuario.patente
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.recinto = Mod_valmelix.PAR_ValidaUsuario.recinto
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.sip_maniobrista = Mod_valmelix.PAR_ValidaUsuario.sip_maniobrista
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.sip_naviera = Mod_valmelix.PAR_ValidaUsuario.sip_naviera
                    MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.usuario = Mod_valmelix.PAR_ValidaUsuario.usuario

                    ReDim MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos.Length - 1)
                    For n = 0 To Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos.Length - 1
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(n) = New MdlGeneralesEX.WSEDIV2Control.UsuarioRol
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(n).nidpermisos = Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(n).nidpermisos
                        MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(n).nidusuarios = Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(n).nidusuarios
                    Next

                    Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                    Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
                    ' This replaces the service's usuario with the typed text only on the
                    ' Mod_valmelix side; the MdlGeneralesEX copy keeps the value copied from the
                    ' service above, while its ClsValidaUsuario.usuario takes the typed text
                    ' below.
                    Mod_valmelix.PAR_ValidaUsuario.usuario = Me.txtusuario.Text

                    MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.NEmpresa = Mod_valmelix.PAR_ValidaUsuario.NEmpresa
                    MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                    MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
                    MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.NUsuario = Mod_valmelix.PAR_ValidaUsuario.NUsuario
                    MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.usuario = Me.txtusuario.Text

                    Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                    Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario

                    ' The company's signature types are downloaded only when the main form's
                    ' pDescargar flag is set; the called method checks the same flag again.
                    If Mod_valmelix.FPrincipal.pDescargar Then
                        ObtieneFirmadoPorEmpresa(Mod_valmelix.FPrincipal.pDescargar)
                    End If

                    If Not pValidar Is Nothing Then Exit For
                Catch ex As Exception
                    pValidar = Nothing
                End Try
            Next


            ' The typed password is kept in plain text in PAR_PASS, next to the user name, company
            ' id and display name taken from the validated answer.
            Mod_valmelix.PAR_USUARIO = Me.txtusuario.Text
            Mod_valmelix.PAR_PASS = Me.TxtClave.Text
            Mod_valmelix.PAR_NAVIERA = Mod_valmelix.PAR_ValidaUsuario.nidempresa
            Mod_valmelix.PAR_ID = Mod_valmelix.PAR_ValidaUsuario.NUsuario
            Mod_valmelix.PAR_DatosUsuario = Mod_valmelix.PAR_ValidaUsuario
            Mod_valmelix.PAR_DatosUsuario.usuario = Me.txtusuario.Text
            MdlGeneralesEX.Mod_valmelix.PAR_DatosUsuario = MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario
            Me.lblcatalogos.Visible = True
            ' A missing patente is stored as an empty string, so PAR_PATENTE is never Nothing
            ' after login.
            If Mod_valmelix.PAR_ValidaUsuario.patente Is Nothing Then
                Mod_valmelix.PAR_PATENTE = ""
            Else
                Mod_valmelix.PAR_PATENTE = Mod_valmelix.PAR_ValidaUsuario.patente
            End If


            ' pdcuantos holds the last index, not the count. The Do...Loop While tests after the
            ' body, so element 0 is read before any check, and the role list must hold at least
            ' one entry.
            pdcuantos = Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol.Length - 1
            i = 0
            Do
                ' Each role id that matches raises one module flag to "1"; flags are only ever set
                ' here, never cleared, and unmatched role ids set nothing.
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol.Equals("4") Then
                    Mod_valmelix.PAR_AA = "1"
                End If
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol.Equals("1") Then
                    Mod_valmelix.PAR_TRA = "1"
                End If
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol.Equals("2") Then
                    Mod_valmelix.PAR_REC = "1"
                End If
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol.Equals("3") Then
                    Mod_valmelix.PAR_MAN = "1"
                End If
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol.Equals("7") Then
                    Mod_valmelix.PAR_ADU = "1"
                End If
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol.Equals("10") Then
                    Mod_valmelix.PAR_CONT = "1"
                End If
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol.Equals("11") Then
                    Mod_valmelix.PAR_NAV = "1"
                End If
                i = i + 1
            Loop While pdcuantos >= i

            ' Enables every tool of the Principal ribbon tab first, so that the permission pass
            ' below can only add to that state.
            tuPuertoHabilitaopciones("Principal")
            pdcuantos = Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos.Length - 1
            validaPermisos(pdcuantos, Mod_valmelix.PAR_ValidaUsuario)
            System.Windows.Forms.Application.DoEvents()

            ' The local configuration is read without its schema; the first column of the first
            ' opcionesdesktop row decides whether the desktop form is opened as an MDI child of
            ' the main form and kept on top.
            frc.ReadXml(Application.StartupPath & "\configuracionLocal.xml", XmlReadMode.IgnoreSchema)

            Dim dt As DataRow() = frc.opcionesdesktop.Select()
            If dt(0).Item(0).Equals("1") Then
                Mod_valmelix.FPrincipal.frmDesktop.MdiParent = Mod_valmelix.FPrincipal
                Mod_valmelix.FPrincipal.frmDesktop.Show()
                Mod_valmelix.FPrincipal.frmDesktop.TopMost = True

            End If
            ' Rows.Find needs a primary key on the empresas table. When the user's company id is
            ' not yet present, one row is added and the file is rewritten as a DiffGram.
            frows = frc.Tables("empresas").Rows.Find(Mod_valmelix.PAR_DatosUsuario.nidempresa)

            If frows Is Nothing Then
                frc.empresas.AddempresasRow(Mod_valmelix.PAR_DatosUsuario.nidempresa, Mod_valmelix.PAR_DatosUsuario.NEmpresa)
                frc.empresas.AcceptChanges()
                frc.WriteXml(Application.StartupPath & "\configuracionLocal.xml", XmlWriteMode.DiffGram)
            End If

            ' A failure reading configuracion.xml is reported by its own message and does not stop
            ' the login; the form still closes below.
            Try
                wurl.ReadXml(Application.StartupPath & "\configuracion.xml", XmlReadMode.IgnoreSchema)
                Dim c As DataRow() = wurl.actualizaciones.Select()
                Dim irow As DataRow = c(0)
                ' Only the exact text "1" in requiereActualizarCatalogos opens the catalog and
                ' about forms.
                If irow("requiereActualizarCatalogos").ToString() = "1" Then
                    mostrarModulosIniciales()
                End If
            Catch ex As Exception
                MsgBox("Archivos de Configuración dañado o no se encuentra")
            End Try

            frc = Nothing
            wurl = Nothing

            ' The welcome label gets two upper-cased lines: the user's name, then the company
            ' name.
            Mod_valmelix.FPrincipal.lblMiEspacio.Text = "Bienvenido: " & Mod_valmelix.PAR_DatosUsuario.NUsuario.ToString().ToUpper()
            Mod_valmelix.FPrincipal.lblMiEspacio.Text = Mod_valmelix.FPrincipal.lblMiEspacio.Text + vbCrLf + Mod_valmelix.PAR_DatosUsuario.NEmpresa.ToUpper()

            ' Reached only when nothing above threw to the outer handler; closing here also clears
            ' PfLogin through FormClosed.
            Me.Close()
        Catch ex As Exception

            MessageBox.Show("Problemas con la validación de Acceso Verifique usuario y Contraseña")
        End Try
    End Sub
    ''' <summary>
    ''' Both forms are held as Object, so MdiParent, Init, Show and TopMost are resolved late, at
    ''' run time. The catalog form is started with the "inicio" argument, the about form with none.
    ''' </summary>
    Private Sub mostrarModulosIniciales()
        Dim i1 As Object = New ConsultaCatalogos()
        Dim i2 As Object = New Acercade()
        i1.MdiParent = Mod_valmelix.FPrincipal
        i1.Init("inicio")
        i1.Show()
        i1.TopMost = True
        i2.MdiParent = Mod_valmelix.FPrincipal
        i2.Init()
        i2.Show()
        i2.TopMost = True
    End Sub
    ''' <summary>
    ''' Rebuilds the TipoFirma table of configuracion.xml from the configuration service. The query
    ''' key joins the tiposervicio value of the first actualizaciones row and the company id with a
    ''' dash; for example, "E" and company "5" give "E-5".
    ''' </summary>
    Private Sub ObtieneFirmadoPorEmpresa(ByVal pDescargar As Boolean)
        Dim tiposervicio As String = "E"
        Dim TFirmado As New DS_configuracion
        If Mod_valmelix.FPrincipal.pDescargar Then
            TFirmado.ReadXml(Application.StartupPath & "\configuracion.xml", XmlReadMode.IgnoreSchema)
            Dim ws As DataRow() = TFirmado.wsurl.Select()
            Dim a As DataRow() = TFirmado.actualizaciones.Select()
            tiposervicio = CStr(a(0).Item("tiposervicio"))
            tiposervicio = tiposervicio + "-" + Mod_valmelix.PAR_ClsValidaUsuario.nidempresa


            Dim pTipoFirma As WsConfiguracion.ClsConfiguracion = Mod_valmelix.WS_WSConfiguracion.queryConfiguracionPortipo(tiposervicio)
            ' When the service returns no list, the table and the file stay as they were;
            ' otherwise the old rows are cleared and every returned nid and tipofirma is added,
            ' each accepted at once.
            If Not pTipoFirma.configuracionTipoFirmaList Is Nothing Then
                TFirmado.TipoFirma.Clear()
                TFirmado.TipoFirma.AcceptChanges()
                For r As Decimal = 0 To pTipoFirma.configuracionTipoFirmaList.Length - 1
                    TFirmado.TipoFirma.AddTipoFirmaRow(pTipoFirma.configuracionTipoFirmaList(r).nid.ToString, pTipoFirma.configuracionTipoFirmaList(r).tipofirma)
                    TFirmado.TipoFirma.AcceptChanges()
                Next
                ' The file is written back where it was read from, Application.StartupPath.
                TFirmado.WriteXml(Application.StartupPath & "\configuracion.xml", System.Data.XmlWriteMode.IgnoreSchema)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clicking Entrar is the only path shown that starts the login sequence.
    ''' </summary>
    Private Sub BtnEntrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEntrar.Click
        validaEntrada()
    End Sub


    ''' <summary>
    ''' pTotal is the last index of usuarioPermisos, so the list must hold at least one entry: as in
    ''' the role loop, the body runs before the test. Each permission id that matches enables one
    ''' toolbar tool by its key.
    ''' </summary>
    Private Sub validaPermisos(ByVal pTotal As Integer, ByVal clase As WSEDIV2Control.ValidaUsuario)

        Dim i As Integer = 0

        Do
            Select Case clase.usuarioPermisos(i).nidpermisos
                Case "4"
                    toolHabilitar("AvisoArribo")
                Case "5"
                    toolHabilitar("PagoMuellaje")
                ' Ids 6, 7, 9 and 8 are recognised but enable no tool.
                Case "6" 'CONSULTA ESTADO PROGRAMADO
                Case "7" 'SAM M2
                Case "9" 'APPOINMENT

                Case "10"
                    toolHabilitar("ConsultaSoliciutdesMultiples")
                Case "8"
                Case "11"
                    toolHabilitar("DepositoExportacion")
                Case "12"
                    toolHabilitar("SAM M3")
                Case "13"
                    toolHabilitar("ModificacionProgramacion")
                Case "14"
                    toolHabilitar("ConsultaDocumentos")
                Case "15"
                    toolHabilitar("ConsultasCFD")
                Case "16"
                    toolHabilitar("ConsultasProgrmacionBuques")
                Case "17"
                    toolHabilitar("consultashistoricobuques")
                Case "18"
                    toolHabilitar("consultasocupacionpuerto")
                Case "19"
                    toolHabilitar("EdoCtaPuerto")
                Case "21"
                    toolHabilitar("PlaneaciondeBuques")
                Case "22"
                    toolHabilitar("EstadisticaBuquesCaptura")
                ' From here on the cases are numbers rather than strings, so each match depends on
                ' how nidpermisos is compared with an integer.
                Case 23
                    toolHabilitar("EstadisticaBuquesConsulta")
                Case 24
                    toolHabilitar("EntradaEquipoComputo")
                Case 25
                    toolHabilitar("Traspaleo")
                Case 27
                    toolHabilitar("EntradaHerramientas")
                Case 28
                    toolHabilitar("Avituallamiento")
                Case 29
                    toolHabilitar("Toma de Muestras")
                Case 30
                    toolHabilitar("Revisión de Equipaje")
                Case 31
                    toolHabilitar("Embarqueydesembarque")
                Case 32
                    toolHabilitar("CambioConsignacion")
                Case 33
                    toolHabilitar("Etiquetado")
                Case 34
                    toolHabilitar("FormatoUnicoDeAccesoAlPuerto")
                Case 35
                    toolHabilitar("ESSellos")
                Case 36
                    toolHabilitar("DespachoLugarDistinto")
                Case 39
                    toolHabilitar("ContenedoresVacios")
                Case 37
                    toolHabilitar("MermasDesperdicios")
                Case 40
                    toolHabilitar("SolInfraestructura")
                Case 38
                    toolHabilitar("SuministroCombustible")
                Case 41
                    toolHabilitar("Supervisor de Ingresos")
                Case 42
                    toolHabilitar("Permiso De Entrada")
                Case 43
                    toolHabilitar("Permiso De Salida")
                Case 44
                    toolHabilitar("Permiso De Fondeo")
                Case 45
                    toolHabilitar("Permiso De Movimiento")
                Case 46
                    toolHabilitar("Carta De No Adeudo")
                Case 47
                    toolHabilitar("Acta De Programacion")
                Case 49
                    toolHabilitar("OrdenCompra")


            End Select
            ' For example, three permissions give pTotal 2, and the body runs with i = 0, 1 and 2.
            i += 1
        Loop While pTotal >= i
    End Sub
    ''' <summary>
    ''' Enables every tool held in the main toolbar's Tools collection, by position.
    ''' </summary>
    Private Sub ribbontoolsHabilitaopciones()
        Dim ntools, i, ii As Integer
        ntools = Mod_valmelix.FPrincipal.tolbarBarraDeHerramientas.Tools.Count
        i = 0
        ii = 0

        For i = 0 To ntools - 1
            Mod_valmelix.FPrincipal.tolbarBarraDeHerramientas.Tools.Item(i).SharedProps.Enabled = True
        Next
    End Sub
    ''' <summary>
    ''' Walks every group of the named ribbon tab and enables each tool in it. Tools tagged "API"
    ''' are then disabled again for any company id other than "1". SharedProps is handled as Object,
    ''' so Enabled and Tag are resolved at run time.
    ''' </summary>
    Private Sub tuPuertoHabilitaopciones(ByVal pRibbon As String)
        Dim ntools, i, ii, ntoolsii As Integer
        ntoolsii = (Mod_valmelix.FPrincipal.tolbarBarraDeHerramientas.Ribbon.Tabs(pRibbon).Groups.Count - 1)
        Dim pfg As Object = Nothing
        i = 0
        ii = 0
        ntools = 0

        For i = 0 To ntoolsii
            ntools = (Mod_valmelix.FPrincipal.tolbarBarraDeHerramientas.Ribbon.Tabs(pRibbon).Groups(i).Tools.Count - 1)
            For ii = 0 To ntools
                pfg = Mod_valmelix.FPrincipal.tolbarBarraDeHerramientas.Ribbon.Tabs(pRibbon).Groups(i).Tools(ii).SharedProps
                pfg.Enabled = True
                If pfg.Tag = "API" And Not Mod_valmelix.PAR_DatosUsuario.nidempresa = "1" Then
                    pfg.Enabled = False
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Looks the tool up by its key in the toolbar's Tools collection and only sets Enabled to
    ''' True; it never disables.
    ''' </summary>
    Private Sub toolHabilitar(ByVal pTool As String)
        Mod_valmelix.FPrincipal.tolbarBarraDeHerramientas.Tools.Item(pTool).SharedProps.Enabled = True

    End Sub

End Class
