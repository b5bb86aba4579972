Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports MdlGeneralesEX.WSEDIV2ControlEJB

Namespace VbTests.MdlGenerales

    ''' <summary>The jobs of the library that work on this machine alone.</summary>
    Public Class MdlGeneralesTests

        <Fact>
        Public Sub BusquedaEnCatalogo_DevuelveLosValoresDelRenglonElegido()
            EnLaCarpetaDelPrograma({"catalogos.xml"},
                Sub()
                    Dim catalogos As New Catalogos
                    catalogos.Tables("AGENTE_ADUANAL").Rows.Add("3456", "Diego Ramírez Luna", "3456", "RALD700101AB1", "", "")
                    catalogos.WriteXml(Path.Combine(Application.StartupPath, "catalogos.xml"))
                    Dim valores As Microsoft.VisualBasic.Collection = Nothing

                    AlMostrarse(Of ConsultaSeleccion)(Sub(forma) forma.seleccionaRegistro(),
                        Sub() valores = MdlGeneralesEX.mdlGenerales.busquedaEnCatalogo("AGENTE_ADUANAL", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing))

                    Assert.Equal(3, valores.Count)
                    Assert.Equal("3456", valores(1))
                    Assert.Equal("Diego Ramírez Luna", valores(2))
                End Sub)
        End Sub

        <Fact>
        Public Sub MostrarContenidoDeArchivo_MuestraElTextoDelArchivo()
            Dim archivo As String = Path.GetTempFileName()
            File.WriteAllText(archivo, "Relación de mercancía")
            Dim mostrado As String = Nothing

            AlMostrarse(Of documentoTexto)(Sub(forma)
                                               mostrado = forma.Controls.Find("txtTexto", True)(0).Text
                                               forma.Close()
                                           End Sub,
                                           Sub() MdlGeneralesEX.mdlGenerales.mostrarContenidoDeArchivo(Nothing, Nothing, archivo, "Contenido Archivo", True, "L", ""))

            File.Delete(archivo)
            Assert.Equal("Relación de mercancía", mostrado)
        End Sub

        <Fact>
        Public Sub ImprimirDocumento_MuestraElReporteDelDocumento()
            Dim previas As FormaDeImpresion() = Application.OpenForms.OfType(Of FormaDeImpresion)().ToArray()
            Using forma As New DefaultForm
                forma.gobjEJBDocumento.codigo_de_documento = "ETQ-000042"
                forma.gobjEJBDocumento.fechacreacion = "2024-05-02 10:00:00"

                forma.imprimirDocumento()
            End Using

            Using impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Except(previas).Single()
                Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = impresion.CrystalReportViewer1.ReportSource
                Assert.Contains("ETQ-000042", New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd())
            End Using
        End Sub

        <Fact>
        Public Sub UcArchivos_AgregaYQuitaArchivos()
            Dim control As New ucArchivos
            Using forma As New Form
                forma.Controls.Add(control)
                forma.Show()
                Dim primero As New ClsArchivos With {.nid = "", .nombre = "factura.pdf", .descripcion = "/tmp/factura.pdf"}
                Dim segundo As New ClsArchivos With {.nid = "", .nombre = "lista.txt", .descripcion = "/tmp/lista.txt"}

                control.agregarArchivos(New ClsArchivos() {primero, segundo})
                Assert.Equal(2, control.Cuantos)
                Assert.Equal("/tmp/lista.txt", control.Descripcion(1))

                Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = control.Controls.Find("gridArchivos", True)(0)
                grid.ActiveRow = grid.Rows(0)
                CType(control.Controls.Find("btnBorrarArchivos", True)(0), Button).PerformClick()

                Assert.Equal(1, control.Cuantos)
                Assert.Equal("/tmp/lista.txt", control.Descripcion(0))
            End Using
        End Sub

        <Fact>
        Public Sub EsTamanoDeArchivoValido_AceptaHasta1_5MB()
            Dim chico As String = Path.GetTempFileName()
            Dim grande As String = Path.GetTempFileName()
            File.WriteAllBytes(chico, New Byte(1572864 - 1) {})
            File.WriteAllBytes(grande, New Byte(1572864) {})

            Assert.True(MdlGeneralesEX.mdlGenerales.esTamañoDeArchivoValido(chico))
            Assert.False(MdlGeneralesEX.mdlGenerales.esTamañoDeArchivoValido(grande))
            File.Delete(chico)
            File.Delete(grande)
        End Sub

        <Fact>
        Public Sub ClControlMensajes_DaLosCodigosDelPrograma()
            Dim mensajes As clControlMensajes = New clControlMensajes().ActualizaControlMensajes()

            Assert.Equal("1", mensajes.RespuestaCorrecta)
            Assert.Equal("0", mensajes.RespuestaInCorrecta)
            Assert.Equal("CLIENTES", mensajes.DataSetTipoClientes)
            Assert.Equal("1", mensajes.RolesUsuarioOperador)
        End Sub

        ''' <summary>A user with the administrator role (2) and the permission to create seals (35).</summary>
        Private Shared Sub UsuarioConRol(ByVal pRol As String)
            Mod_valmelix.PAR_ControlMensajes = New clControlMensajes().ActualizaControlMensajes()
            Mod_valmelix.PAR_ValidaUsuario = New WSEDIV2Control.ValidaUsuario With {.nidempresa = "9", .nidusuario = "5"}
            Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol = New WSEDIV2Control.UsuarioRol() {New WSEDIV2Control.UsuarioRol With {.nidpermisos = pRol, .nidusuarios = "5"}}
            Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos = New WSEDIV2Control.UsuarioRol() {New WSEDIV2Control.UsuarioRol With {.nidpermisos = "35", .nidusuarios = "5"}}
        End Sub

        <Fact>
        Public Sub HabilitaBotonesPorEstado_SigueAlEstadoYAlRol()
            Dim forma As New DefaultForm
            Dim barra As Barra.BarraSuperior = forma.BarraSuperior1

            UsuarioConRol("2")
            forma.habilitaBotonesPorEstado(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion, 2, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.Sellos, New ClsDocumento)
            Assert.True(barra.tlbarBtnAprobar.Enabled)
            Assert.True(barra.tlbarBtnAutoasignar.Enabled)
            Assert.False(barra.tlbarBtnNuevo.Enabled)

            forma.habilitaBotonesPorEstado(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion, 2, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.Sellos, New ClsDocumento With {.nidAutoasignadoActual = "7"})
            Assert.False(barra.tlbarBtnAutoasignar.Enabled)

            UsuarioConRol("1")
            forma.habilitaBotonesPorEstado(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion, 2, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.Sellos, New ClsDocumento)
            Assert.False(barra.tlbarBtnAprobar.Enabled)
            Assert.True(barra.tlbarBtnImpresion.Enabled)

            forma.habilitaBotonesPorEstado(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Terminado, 2, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.Sellos, New ClsDocumento)
            Assert.True(barra.tlbarBtnNuevo.Enabled)
            Assert.True(barra.tlbarBtnCopiarDocumento.Enabled)
            Assert.False(barra.tlbarBtnGrabar.Enabled)

            forma.habilitaBotonesPorEstado(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Nuevo, 2, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.Sellos, New ClsDocumento)
            Assert.True(barra.tlbarBtnGrabar.Enabled)
            Assert.False(barra.tlbarBtnAprobar.Enabled)
            forma.Dispose()
        End Sub

        <Fact>
        Public Sub ValidaContenidos_NombraLosRequeridosVacios()
            Using forma As New Form
                Dim grupo As New GroupBox
                grupo.Controls.Add(New TextBox With {.Name = "txtPatente", .Tag = "REQUERIDO"})
                grupo.Controls.Add(New TextBox With {.Name = "txtNotas"})
                forma.Controls.Add(grupo)
                forma.Controls.Add(New TextBox With {.Name = "txtBuque", .Tag = "REQUERIDO", .Text = "MSC ARIES"})
                forma.Controls.Add(New Infragistics.Win.UltraWinGrid.UltraGrid With {.Name = "gridOperaciones", .Tag = "REQUERIDO"})
                forma.Show()
                Dim campos As String = ""

                Assert.False(MdlGeneralesEX.mdlGenerales.validaContenidos(forma, campos))
                Assert.Equal(vbCrLf & "txtPatente" & vbCrLf & "gridOperaciones", campos)
            End Using
        End Sub

        <Fact>
        Public Sub ValidaPermisoDeCreacion_SoloConElPermisoDelTipo()
            UsuarioConRol("1")

            Assert.True(MdlGeneralesEX.mdlGenerales.validaPermisoDeCreacion(MdlGeneralesEX.mdlGenerales.enumTipoDocumento.Sellos))
            Assert.True(MdlGeneralesEX.mdlGenerales.validaPermisoDeCreacion(MdlGeneralesEX.mdlGenerales.enumTipoDocumento.DOCUMENTO_DE_EXPORTACION_DE_SELLOS))
            Assert.False(MdlGeneralesEX.mdlGenerales.validaPermisoDeCreacion(MdlGeneralesEX.mdlGenerales.enumTipoDocumento.Etiquetados))
        End Sub

        <Fact>
        Public Sub Cifrado_IdaYVuelta()
            Dim cifrado As String = MdlGeneralesEX.mdlGenerales.Encrypt("secreto", "<CLAVE_DESCIFRADO>", 128)
            Assert.NotEqual("secreto", cifrado)
            Assert.Equal("secreto", MdlGeneralesEX.mdlGenerales.Decrypt(cifrado, "<CLAVE_DESCIFRADO>", 128))

            Dim usuario As New WSEDIV2Control.ValidaUsuario With {.usuario = MdlGeneralesEX.mdlGenerales.Encriptado("admin", ""), .nidempresa = MdlGeneralesEX.mdlGenerales.Encriptado("1", "")}
            usuario.DUsuarioRol = New WSEDIV2Control.UsuarioRol() {New WSEDIV2Control.UsuarioRol With {.nidpermisos = MdlGeneralesEX.mdlGenerales.Encriptado("2", "")}}
            MdlGeneralesEX.mdlGenerales.DesEncriptaClaseValidaUsuario(usuario, "")
            Assert.Equal("admin", usuario.usuario)
            Assert.Equal("1", usuario.nidempresa)
            Assert.Equal("2", usuario.DUsuarioRol(0).nidpermisos)
        End Sub

        <Fact>
        Public Sub ValidaNulosDeClase_CambiaNothingPorVacio()
            Assert.Equal("", MdlGeneralesEX.mdlGenerales.validaNulosDeClase(Nothing))
            Assert.Equal("MSC ARIES", MdlGeneralesEX.mdlGenerales.validaNulosDeClase("MSC ARIES"))
        End Sub

    End Class

    ''' <summary>The jobs of the library that ask the server (the backend stand-in).</summary>
    Public Class MdlGeneralesServidorTests
        Implements IClassFixture(Of Servidor)

        Private ReadOnly servidor As Servidor

        Public Sub New(ByVal pServidor As Servidor)
            servidor = pServidor
            pServidor.Iniciar("admin", "admin123")
        End Sub

        ''' <summary>A new labelling document (type 9) of the session's company with its header from the server.</summary>
        Private Shared Function NuevoDocumento() As clDocumento1
            Dim documento As New clDocumento1
            documento.tipodocumento = "9"
            documento.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
            documento.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
            documento.nidempresadestino = ""
            Assert.NotEqual("", documento.obtenerCodigoDeDocumento())
            Return documento
        End Function

        <Fact>
        Public Sub ClDocumento1_CreaActualizaFirmaRechazaYAsigna()
            Dim documento As clDocumento1 = NuevoDocumento()
            Assert.StartsWith("ETQ-", documento.codigo)

            Dim detalle As New ClsAduanaMultiple With {.niddocumento = documento.nid, .comentarios = "Etiquetado de 200 cajas"}
            Assert.True(IsNumeric(documento.generarDocumento(detalle)), documento.mensajes)
            Dim guardado As New ClsDocumento With {.documentoAduanaMultiple = {detalle}}
            detalle.comentarios = "Etiquetado de 250 cajas"
            Assert.True(IsNumeric(documento.actualizarDocumento(guardado)))

            Dim anexo As String = Path.GetTempFileName()
            File.WriteAllText(anexo, "factura")
            Assert.True(documento.almacenarArchivo(anexo, "N", "Factura"))
            File.Delete(anexo)

            Assert.True(documento.firmar(), documento.mensajes)
            Assert.False(documento.autoasignar(), "la empresa 1 ya no tiene el documento")
            servidor.Iniciar("aduana", "aduana123")
            Assert.True(documento.autoasignar(Mod_valmelix.PAR_ValidaUsuario.nidempresa, Mod_valmelix.PAR_ValidaUsuario.nidusuario), documento.mensajes)
            Assert.True(documento.rechazar("Falta la factura"), documento.mensajes)
            Assert.Equal("1", documento.estadodoc)
        End Sub

        <Fact>
        Public Sub UcVehiculos_BuscaLaPlaca()
            Dim control As New ucVehiculos
            Using forma As New Form
                forma.Controls.Add(control)
                forma.Show()
                control.Controls.Find("TextBox1", True)(0).Text = "XA1234B"

                CType(control.Controls.Find("btnLocalizarArchivo", True)(0), Button).PerformClick()

                Assert.Equal(1, control.Cuantos)
                Assert.Equal("XA1234B", control.Placa(0))
                Assert.Equal("Camiones Titán", control.Marca(0))
                Assert.Equal("Tractocamión T-9", control.Modelo(0))
            End Using
        End Sub

        <Fact>
        Public Sub MostrarProcesoDeFirma_FirmaComprimeYSubeElDocumento()
            Dim documento As clDocumento1 = NuevoDocumento()
            Dim certificados As String = Path.Combine(Path.GetTempPath(), "firmas-" & Guid.NewGuid().ToString("N"))
            Dim pki As New PkiServer.Pki(certificados)
            pki.Issue("firmante", "secreto")
            EnLaCarpetaDelPrograma({"configuracionLocal.xml", "ORIGINAL", "FIRMADO"},
                Sub()
                    Dim configuracion As New DS_configuracionLocal
                    configuracion.firmas.AddfirmasRow(Mod_valmelix.PAR_ValidaUsuario.usuario, Path.Combine(certificados, "firmante.p12"), MdlGeneralesEX.mdlGenerales.Encrypt("secreto", "<CLAVE_DESCIFRADO>", 128), "1", "", "", "")
                    configuracion.WriteXml(Path.Combine(Application.StartupPath, "configuracionLocal.xml"))
                    Dim datos As New DS_docfirma
                    datos.ENCABEZADO.AddENCABEZADORow(datos.ENCABEZADO.NewENCABEZADORow())
                    Dim firmado As Boolean

                    AlMostrarse(Of firmaGenerarFirma)(Sub(forma)
                                                          CType(forma.Controls.Find("tlbFirmar", True)(0), Button).PerformClick()
                                                          forma.Close()
                                                      End Sub,
                                                      Sub() firmado = MdlGeneralesEX.mdlGenerales.mostrarProcesoDeFirma(datos, documento.codigo & ".xml", "f" & documento.codigo & ".xml", Nothing, documento.nid))

                    Assert.True(firmado)
                    Assert.True(File.Exists(Path.Combine(Application.StartupPath, "FIRMADO", "f" & documento.codigo & ".zip")))
                    Assert.False(File.Exists(Path.Combine(Application.StartupPath, "FIRMADO", "f" & documento.codigo & ".xml")))
                End Sub)
            Directory.Delete(certificados, True)
        End Sub

    End Class

End Namespace
