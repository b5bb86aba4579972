Imports System.Windows.Forms

Namespace VbTests.Documentos2

    ''' <summary>
    ''' The generic customs document (documentoAduanaMult) as the ribbon's "Revisión de Equipaje" opens it (type 17)
    ''' through its own toolbar against the backend stand-in, as a customs agency (seed user "agente",
    ''' permission 30): new, save, approve, load back as the tray does; and the rule its save rests on.
    ''' </summary>
    <Collection("Documentos")>
    Public Class AduanaMultTests

        Implements IDisposable

        Private ReadOnly f As New Documentos.DocumentosFixture()

        Public Sub New()
            f.Preparar(Sub()
                           CarpetasDelPrograma()
                           f.Entrar("agente")
                       End Sub)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        Private Function NuevaRevision(ByVal conEmpresa As Boolean) As VALMELIX.documentoAduanaMult
            Dim d As VALMELIX.documentoAduanaMult = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoAduanaMult
                             d.MdiParent = f.Principal
                             d.Init(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Nuevo, MdlGeneralesEX.mdlGenerales.enumTipoDocumento.RevisionEquipaje, MdlGeneralesEX.mdlGenerales.enumRolesUsuario.Operador, Nothing, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.tlbarBtnNuevo.PerformClick()
                             d.dtpFechaDeInicio.Value = Date.Today.AddDays(1)
                             d.txtReferencia.Text = "REV-0001"
                             d.txtDescripcion.Text = "Revisión del equipaje de la tripulación del buque 101"
                             ' The reviewing company, as btnDerecha moves it from the list.
                             If conEmpresa Then d.DS_Auxiliar.MAN_SELECT.AddMAN_SELECTRow("9", "Aduana Marítima de Valmelix", "")
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        <Fact>
        Public Sub Revision_SeGuardaSeApruebaYSeVuelveACargar()
            Dim d As VALMELIX.documentoAduanaMult = NuevaRevision(True)
            Assert.Equal("Documento de Revisión de Equipaje", d.Text)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Dim doc As VALMELIX.clDocumento = CType(Documentos.DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.True(IsNumeric(doc.nid))
            Assert.True("17" = Consultar(f, doc).tipodocumento, doc.codigo & " / " & d.txtCodigo.Text)
            Assert.Equal("2", Consultar(f, doc).estadodoc)

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            f.Mensajes()
            Assert.NotEqual(VALMELIX.Mod_valmelix.PAR_DatosUsuario.nidempresa, Consultar(f, doc).nidempresa_proceso)

            ' Loaded back as the tray's llamarFormaAduanaMultiple opens it.
            Dim cargado As VALMELIX.clDocumento = Consultar(f, doc)
            Dim otra As VALMELIX.documentoAduanaMult = Nothing
            f.Shell.EnUI(Sub()
                             otra = New VALMELIX.documentoAduanaMult
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), CType(CInt(cargado.tipodocumento), MdlGeneralesEX.mdlGenerales.enumTipoDocumento), CType(CInt("0" & cargado.nidrolusuario), MdlGeneralesEX.mdlGenerales.enumRolesUsuario), cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal(doc.codigo, otra.txtCodigo.Text)
            Assert.Equal("REV-0001", otra.txtReferencia.Text)
            f.Shell.EnUI(Sub()
                             otra.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Revision_SinEmpresaQueRevisaNoSeGuarda()
            Dim d As VALMELIX.documentoAduanaMult = NuevaRevision(False)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Debe llenar todos los campos"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
