Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Namespace VbTests.Shell

    ''' <summary>
    ''' VALMELIX's shell through its own classes against the backend stand-in: the start and login
    ''' (Principal + FrmLogin), the ribbon tools the permissions enable, the catalog download and the
    ''' settings screens that write configuracionLocal.xml.
    ''' </summary>
    <Collection("Shell")>
    Public Class ShellTests

        Private ReadOnly f As ShellFixture

        Public Sub New(ByVal fixture As ShellFixture)
            f = fixture
        End Sub

        ' validaPermisos: permission id -> ribbon tool it enables.
        Private Shared ReadOnly HerramientaDePermiso As New Dictionary(Of String, String) From {
            {"4", "AvisoArribo"}, {"5", "PagoMuellaje"}, {"10", "ConsultaSoliciutdesMultiples"}, {"11", "DepositoExportacion"},
            {"12", "SAM M3"}, {"13", "ModificacionProgramacion"}, {"14", "ConsultaDocumentos"}, {"15", "ConsultasCFD"},
            {"16", "ConsultasProgrmacionBuques"}, {"17", "consultashistoricobuques"}, {"18", "consultasocupacionpuerto"},
            {"19", "EdoCtaPuerto"}, {"21", "PlaneaciondeBuques"}, {"22", "EstadisticaBuquesCaptura"}, {"23", "EstadisticaBuquesConsulta"},
            {"24", "EntradaEquipoComputo"}, {"25", "Traspaleo"}, {"27", "EntradaHerramientas"}, {"28", "Avituallamiento"},
            {"29", "Toma de Muestras"}, {"30", "Revisión de Equipaje"}, {"31", "Embarqueydesembarque"}, {"32", "CambioConsignacion"},
            {"33", "Etiquetado"}, {"34", "FormatoUnicoDeAccesoAlPuerto"}, {"35", "ESSellos"}, {"36", "DespachoLugarDistinto"},
            {"37", "MermasDesperdicios"}, {"38", "SuministroCombustible"}, {"39", "ContenedoresVacios"}, {"40", "SolInfraestructura"},
            {"41", "Supervisor de Ingresos"}, {"42", "Permiso De Entrada"}, {"43", "Permiso De Salida"}, {"44", "Permiso De Fondeo"},
            {"45", "Permiso De Movimiento"}, {"46", "Carta De No Adeudo"}, {"47", "Acta De Programacion"}, {"49", "OrdenCompra"}}

        ''' <summary>Starts the main window as the program does (its Load opens FrmLogin) and enters user and password.</summary>
        Private Function Entrar(ByVal usuario As String, ByVal clave As String) As VALMELIX.Principal
            Dim p As VALMELIX.Principal = Nothing
            f.EnUI(Sub()
                       VALMELIX.Mod_valmelix.PAR_ValidaUsuario = New VALMELIX.WSEDIV2Control.ValidaUsuario
                       VALMELIX.Mod_valmelix.PfLogin = Nothing
                       p = New VALMELIX.Principal
                       p.Show()
                   End Sub)
            f.EnUI(Sub()
                       Dim login As VALMELIX.FrmLogin = VALMELIX.Mod_valmelix.PfLogin
                       login.txtusuario.Text = usuario
                       login.TxtClave.Text = clave
                       login.BtnEntrar.PerformClick()
                   End Sub)
            Return p
        End Function

        Private Function Local() As VALMELIX.DS_configuracionLocal
            Dim ds As New VALMELIX.DS_configuracionLocal
            ds.ReadXml(Path.Combine(Application.StartupPath, "configuracionLocal.xml"))
            Return ds
        End Function

        <Fact>
        Public Sub Login_ConClaveCorrecta_EntraYCopiaElPerfilEnAmbosModulos()
            Dim p As VALMELIX.Principal = Entrar(f.Usuario, f.Clave)

            Assert.Null(VALMELIX.Mod_valmelix.PfLogin)
            Assert.Equal(f.Usuario, VALMELIX.Mod_valmelix.PAR_ValidaUsuario.usuario)
            Assert.False(String.IsNullOrEmpty(VALMELIX.Mod_valmelix.PAR_ValidaUsuario.nidempresa))
            Assert.Equal(VALMELIX.Mod_valmelix.PAR_ValidaUsuario.nidempresa, MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario.nidempresa)
            Assert.Equal(VALMELIX.Mod_valmelix.PAR_ValidaUsuario.nidusuario, MdlGeneralesEX.Mod_valmelix.PAR_ClsValidaUsuario.nidusuario)
            ' The flows of 010 (approve, reject) send the session user's ids from its PAR_DatosUsuario.
            Assert.Same(MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario, MdlGeneralesEX.Mod_valmelix.PAR_DatosUsuario)
            Assert.StartsWith("Bienvenido: ", p.lblMiEspacio.Text)
            ' The company joins configuracionLocal.xml's empresas.
            Assert.NotNull(Local().empresas.Rows.Find(VALMELIX.Mod_valmelix.PAR_ValidaUsuario.nidempresa))
        End Sub

        <Fact>
        Public Sub Login_ConClaveIncorrecta_SeRechazaConElMensajeDelPrograma()
            SyncLock f.Mensajes
                f.Mensajes.Clear()
            End SyncLock
            Entrar(f.Usuario, f.Clave & "-no")

            Assert.NotNull(VALMELIX.Mod_valmelix.PfLogin)
            Assert.Contains(f.Mensajes, Function(m) m.Contains("Problemas con la validación de Acceso"))
            f.EnUI(Sub() VALMELIX.Mod_valmelix.PfLogin.Close())
        End Sub

        <Fact>
        Public Sub Login_HabilitaSoloLasHerramientasDeLosPermisosDelUsuario()
            Dim p As VALMELIX.Principal = Entrar(f.Usuario, f.Clave)

            For Each par In HerramientaDePermiso
                Dim tienePermiso As Boolean = f.Permisos.Contains(par.Key)
                ' A tool reached by another permission the user holds is enabled by that one.
                If Not tienePermiso AndAlso HerramientaDePermiso.Any(Function(o) o.Value = par.Value AndAlso f.Permisos.Contains(o.Key)) Then Continue For
                Assert.True(tienePermiso = p.tolbarBarraDeHerramientas.Tools(par.Value).SharedProps.Enabled, par.Value)
            Next
        End Sub

        <Fact>
        Public Sub Catalogos_LaDescargaLlenaCatalogosXmlYLosArchivosPorTabla()
            Dim p As VALMELIX.Principal = Entrar(f.Usuario, f.Clave)
            SyncLock f.Mensajes
                f.Mensajes.Clear()
            End SyncLock

            f.EnUI(Sub()
                       Dim cat As New VALMELIX.ConsultaCatalogos
                       cat.MdiParent = p
                       cat.Init("menu")
                       cat.Show()
                       cat.btnActualizar2.PerformClick()
                   End Sub)

            Assert.Contains(f.Mensajes, Function(m) m.Contains("Catalogos actualizados con éxito"))
            Dim ds As New VALMELIX.Catalogos
            ds.ReadXml(Path.Combine(Application.StartupPath, "catalogos.xml"))
            Assert.True(ds.ROLESUSUARIO.Count > 0 OrElse ds.EMPRESAS.Count > 0 OrElse ds.MANIOBRISTAS.Count > 0)
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, "catalogos", "MANIOBRISTAS.xml")))
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, "catalogos", "TIPO_UNIDADES.xml")))
            ' The access types keep the code the Formato Único prints.
            Assert.Contains(ds.TIPOPERSONAL_ACCESO.AsEnumerable(), Function(r) r("CODIGO").ToString <> "")
        End Sub

        Private Sub CambiarProxy(ByVal pValor As String)
            Dim ds As VALMELIX.DS_configuracionLocal = Local()
            ds.opcionesdesktop(0)("habilitaproxy") = pValor
            ds.AcceptChanges()
            ds.WriteXml(Path.Combine(Application.StartupPath, "configuracionLocal.xml"))
        End Sub

        <Fact>
        Public Sub Escritorio_SeGuardaEnConfiguracionLocalYSeVuelveALeer()
            CambiarProxy("1")
            f.EnUI(Sub()
                       Dim d As New VALMELIX.configuraciondesktop
                       d.Show()
                       d.cmb00.Value = "3"
                       d.cmb11.Value = "1"
                       d.chkhabilitarinicio.Checked = True
                       d.tlbarBtnGrabar.PerformClick()
                       d.Close()
                   End Sub)

            Dim ds As VALMELIX.DS_configuracionLocal = Local()
            Assert.Equal("3", ds.desktop(0)("espacio00").ToString)
            Assert.Equal("1", ds.desktop(0)("espacio11").ToString)
            Assert.Equal("1", ds.opcionesdesktop(0)("habilitarinicio").ToString)
            ' Saving the desktop keeps the proxy choice the file holds.
            Assert.Equal("1", ds.opcionesdesktop(0)("habilitaproxy").ToString)
            CambiarProxy("0")
            f.EnUI(Sub()
                       Dim d As New VALMELIX.configuraciondesktop
                       d.Show()
                       Assert.Equal("3", d.cmb00.Value.ToString)
                       Assert.True(d.chkhabilitarinicio.Checked)
                       d.Close()
                   End Sub)
        End Sub

        <Fact>
        Public Sub Proxy_LaVentanaMuestraElProxyHabilitado()
            Dim marcado As Boolean
            CambiarProxy("1")
            Try
                f.EnUI(Sub()
                           Dim d As New VALMELIX.ConfiguracionProxy
                           d.Show()
                           marcado = d.chkproxy.Checked
                           d.Close()
                       End Sub)
                Assert.True(marcado)
            Finally
                CambiarProxy("0")
            End Try
        End Sub

        <Fact>
        Public Sub Firmantes_SeGuardanComoLosLeeLaVentanaDeFirma()
            Dim certificado As String = Path.Combine(Path.GetTempPath(), "firmante.p12")
            f.EnUI(Sub()
                       Dim d As New VALMELIX.configuracionDeFirmas
                       d.Init()
                       d.Show()
                       d.cmbtipofirma.Value = "A"
                       d.txtUsuario.Text = "firmante1"
                       d.txtCertificado.Text = certificado
                       d.txtPassword.Text = "secreto"
                       d.txtPassword2.Text = "secreto"
                       d.btnAgregar.PerformClick()
                       d.tlbarBtnGrabar.PerformClick()
                       d.Close()
                   End Sub)

            Dim fila As DataRow = Local().firmas.Select("usuario = 'firmante1'").Single()
            Dim llave As String = Marshal.PtrToStringBSTR(Marshal.SecureStringToBSTR(MdlGeneralesEX.mdlGenerales.secureString()))
            ' firmaGenerarFirma takes the certificate path as it is and decrypts the password at 128 bits.
            Assert.Equal(certificado, fila("certificado").ToString)
            Assert.NotEqual("secreto", fila("password").ToString)
            Assert.Equal("secreto", MdlGeneralesEX.mdlGenerales.Decrypt(fila("password").ToString, llave, 128))
            Assert.Equal("A", fila("tipofirma").ToString)
        End Sub

        <Fact>
        Public Sub Firmantes_AlActualizarUnTipoNoSeTocaElDeOtroTipoDelMismoUsuario()
            Dim certificado As String = Path.Combine(Path.GetTempPath(), "firmante3.p12")
            Dim agregar = Sub(d As VALMELIX.configuracionDeFirmas, tipo As String, clave As String)
                              d.cmbtipofirma.Value = tipo
                              d.txtUsuario.Text = "firmante3"
                              If tipo = "A" Then d.txtCertificado.Text = certificado
                              If tipo = "E" Then d.txtllaveprivada.Text = "/tmp/llave.key" : d.txtllalvepublica.Text = "/tmp/llave.cer"
                              d.txtPassword.Text = clave
                              d.txtPassword2.Text = clave
                              d.btnAgregar.PerformClick()
                          End Sub
            f.EnUI(Sub()
                       Dim d As New VALMELIX.configuracionDeFirmas
                       d.Init()
                       d.Show()
                       agregar(d, "A", "clave-a")
                       agregar(d, "E", "clave-e")
                       ' The same user and type again: that signer's password is updated, the API one stays.
                       agregar(d, "E", "clave-e2")
                       d.tlbarBtnGrabar.PerformClick()
                       d.Close()
                   End Sub)

            Dim llave As String = Marshal.PtrToStringBSTR(Marshal.SecureStringToBSTR(MdlGeneralesEX.mdlGenerales.secureString()))
            Dim api As DataRow = Local().firmas.Select("usuario = 'firmante3' AND tipofirma = 'A'").Single()
            Dim economia As DataRow = Local().firmas.Select("usuario = 'firmante3' AND tipofirma = 'E'").Single()
            Assert.Equal(certificado, api("certificado").ToString)
            Assert.Equal("clave-a", MdlGeneralesEX.mdlGenerales.Decrypt(api("password").ToString, llave, 128))
            Assert.Equal("clave-e2", MdlGeneralesEX.mdlGenerales.Decrypt(economia("password").ToString, llave, 128))
        End Sub

        <Fact>
        Public Sub Firmantes_AgregarSinTipoDeFirmaPideLosCampos()
            SyncLock f.Mensajes
                f.Mensajes.Clear()
            End SyncLock
            f.EnUI(Sub()
                       Dim d As New VALMELIX.configuracionDeFirmas
                       d.Init()
                       d.Show()
                       d.btnAgregar.PerformClick()
                       d.Close()
                   End Sub)
            Assert.Contains("Faltan campos, verifique", f.Mensajes)
        End Sub

        <Fact>
        Public Sub Firmantes_EliminarQuitaElRenglonActivoDeLaRejillaOrdenada()
            Dim quedan As New List(Of String)
            f.EnUI(Sub()
                       Dim d As New VALMELIX.configuracionDeFirmas
                       d.Init()
                       d.Show()
                       For Each usuario As String In {"firmante5", "firmante4"}
                           d.cmbtipofirma.Value = "A"
                           d.txtUsuario.Text = usuario
                           d.txtCertificado.Text = Path.Combine(Path.GetTempPath(), usuario & ".p12")
                           d.btnAgregar.PerformClick()
                       Next
                       ' Sorted by user, as a click on the header does, the last signer added comes before the other.
                       Dim g As DataGridView = d.gridFirmantes
                       g.Sort(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "usuario"), System.ComponentModel.ListSortDirection.Ascending)
                       For i As Integer = 0 To d.gridFirmantes.Rows.Count - 1
                           If d.gridFirmantes.Rows(i).Cells("usuario").Value.ToString = "firmante4" Then d.gridFirmantes.ActiveRow = d.gridFirmantes.Rows(i)
                       Next
                       d.btnEliminar.PerformClick()
                       For i As Integer = 0 To d.gridFirmantes.Rows.Count - 1
                           quedan.Add(d.gridFirmantes.Rows(i).Cells("usuario").Value.ToString)
                       Next
                       d.Close()
                   End Sub)
            Assert.Contains("firmante5", quedan)
            Assert.DoesNotContain("firmante4", quedan)
        End Sub

        <Fact>
        Public Sub AltaUsuario_SinConfiguracionLocalAlGuardarLaCrea()
            Dim archivo As String = Path.Combine(Application.StartupPath, "configuracionLocal.xml")
            File.Move(archivo, archivo & ".respaldo")
            Try
                SyncLock f.Mensajes
                    f.Mensajes.Clear()
                End SyncLock
                f.EnUI(Sub()
                           Dim d As New VALMELIX.desktopAltaUsuario
                           d.Show()
                           d.tlbarBtnGrabar.PerformClick()
                           d.Close()
                       End Sub)
                Assert.True(File.Exists(archivo))
                Assert.Contains(f.Mensajes, Function(m) m.EndsWith(" se creará nuevo"))
            Finally
                File.Delete(archivo)
                File.Move(archivo & ".respaldo", archivo)
            End Try
        End Sub

        <Fact>
        Public Sub Directorios_SeGuardanEnConfiguracionLocalYSeVuelvenALeer()
            f.EnUI(Sub()
                       Dim d As New VALMELIX.configuracionDeDirectorios
                       d.Init()
                       d.Show()
                       d.txtNombre.Text = "AvisoArribo"
                       d.txtDirectorio.Text = "/tmp/avisos/"
                       d.chkHabilitar.Checked = True
                       d.btnAgregarDetalle.PerformClick()
                       d.tlbarBtnGrabar.PerformClick()
                       d.Close()
                   End Sub)

            Dim fila As DataRow = Local().directorios.Rows.Find("AvisoArribo")
            Assert.NotNull(fila)
            Assert.Equal("/tmp/avisos/", fila("directorio").ToString)
            Assert.Equal("S", fila("habilitar").ToString)
        End Sub

    End Class

End Namespace
