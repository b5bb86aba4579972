Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports AduanaSellos

Namespace VbTests.Aduana004

    ''' <summary>
    ''' documentoAduanaSellos (seals in and out) as VALMELIX opens it, against the backend stand-in,
    ''' through its own toolbar. The customs screens' fixture (Aduana003) starts the server and answers
    ''' the message boxes, the signing window and the rejection reason.
    ''' </summary>
    <Collection("Aduana")>
    Public Class SellosTests
        Private ReadOnly f As VbTests.Aduana003.AduanaFixture

        Public Sub New(ByVal fixture As VbTests.Aduana003.AduanaFixture)
            f = fixture
        End Sub

        ''' <summary>As the Aduana tab opens it (principal.vb, "ESSellos").</summary>
        Private Shared Function Abrir() As documentoAduanaSellos
            Dim forma As New documentoAduanaSellos
            forma.Init(100, 24, 1, 0, Nothing, 0)
            forma.Show()
            Return forma
        End Function

        ''' <summary>As the tray opens a stored document (documentoConsultasAvanzadas.4.vb).</summary>
        Private Shared Function AbrirDeLaBandeja(ByVal documento As WSEDIV2ControlEJB.ClsDocumento) As documentoAduanaSellos
            Dim forma As New documentoAduanaSellos
            forma.Init(CInt(documento.nidestado_documento), 24, 1, CInt(documento.nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            forma.Show()
            Return forma
        End Function

        Private Shared Function Control(Of T As Control)(ByVal forma As Control, ByVal nombre As String) As T
            Return CType(forma.Controls.Find(nombre, True)(0), T)
        End Function

        Private Shared Function Fecha(ByVal forma As Form, ByVal nombre As String) As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
            Return Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, nombre)
        End Function

        ''' <summary>Types the voyage and leaves the box, whose LostFocus looks the voyage up.</summary>
        Private Shared Sub CapturarViaje(ByVal forma As Form, ByVal viaje As String)
            Dim caja As Control = Control(Of Control)(forma, "txtViaje")
            caja.Text = viaje
            GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(caja, New Object() {EventArgs.Empty})
        End Sub

        ''' <summary>A new request: 200 seals entering premises 8 for voyage 5002, valid three days, one truck.</summary>
        Private Shared Sub Llenar(ByVal forma As documentoAduanaSellos)
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Control(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(forma, "cmbTipoMovimiento").Value = 1D
            Control(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbRecintos").Value = "8"
            Fecha(forma, "dtpFechaDeInicio").Value = Date.Today
            Fecha(forma, "dtpFechaDeFin").Value = Date.Today.AddDays(3)
            Control(Of Control)(forma, "txtEspecificacion").Text = "SELLOS DE PLASTICO SERIE A"
            Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtCantidad").Value = 200
            Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtPeso").Value = 12
            CapturarViaje(forma, "5002")
            Control(Of Control)(forma, "txtComentariosSolicitante").Text = "SELLOS PARA LA EXPORTACION"
            Dim vehiculos As Control = Control(Of Control)(forma, "UcVehiculos1")
            Control(Of Control)(vehiculos, "TextBox1").Text = "XA1234B"
            Control(Of Button)(vehiculos, "btnLocalizarArchivo").PerformClick()
        End Sub

        ''' <summary>The agent's request, stored and signed by the agent: it waits for customs.</summary>
        Private Function Aprobado() As String
            f.Entrar("agente")
            Dim forma As documentoAduanaSellos = Abrir()
            Llenar(forma)
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()
            f.Vistos()
            Return nid
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaYSeLeeDeVuelta()
            f.Entrar("agente")
            Dim forma As documentoAduanaSellos = Abrir()
            Llenar(forma)
            Assert.Equal("Marea Azul", Control(Of Control)(forma, "txtNombreBuque").Text)
            f.Vistos()

            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Dim sellos As WSEDIV2ControlEJB.ClsAduanaMultipleSellos = f.Consultar(nid).documentoAduanaMultiple(0).aduanaMultipleSellos(0)
            Assert.Equal("SELLOS DE PLASTICO SERIE A", sellos.especificacion)
            Assert.Equal("5002", sellos.nidviaje)

            Control(Of Control)(forma, "txtComentariosSolicitante").Text = "SELLOS PARA LA IMPORTACION"
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())

            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Equal("Aprobado", Control(Of Control)(forma, "txtEstado").Text)
            forma.Close()

            ' Stored as typed after two updates: the end of the window is the end date picked, and the
            ' customs remarks the requester cannot write stay empty.
            Dim guardado As WSEDIV2ControlEJB.ClsDocumento = f.Consultar(nid)
            Assert.Equal("2", guardado.nidestado_documento)
            Assert.Equal(Date.Today.AddDays(3), CDate(guardado.documentoAduanaMultiple(0).ffinOperacion))
            Assert.True(String.IsNullOrEmpty(guardado.documentoAduanaMultiple(0).referenciaAduana))
            Assert.Equal("XA1234B", guardado.documentoAduanaMultiple(0).aduanaMultipleVehiculos(0).placa_de_Vehiculo)

            Dim leido As documentoAduanaSellos = AbrirDeLaBandeja(guardado)
            Assert.Equal("SELLOS PARA LA IMPORTACION", Control(Of Control)(leido, "txtComentariosSolicitante").Text)
            Assert.Equal("Marea Azul", Control(Of Control)(leido, "txtNombreBuque").Text)
            Assert.Equal(200D, CDec(Control(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(leido, "txtCantidad").Value))
            Assert.Equal(Date.Today, CDate(Fecha(leido, "dtpFechaDeInicio").Value))
            Assert.Equal(Date.Today.AddDays(3), CDate(Fecha(leido, "dtpFechaDeFin").Value))
            leido.Close()
        End Sub

        <Fact>
        Public Sub UnViajeQueNoEstaProgramadoSeAvisaYSeBorra()
            f.Entrar("agente")
            Dim forma As documentoAduanaSellos = Abrir()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            f.Vistos()

            CapturarViaje(forma, "9999")

            Assert.Contains("El viaje capturado es incorrecto, verifiquelo en las consultas " & vbLf & "de programación o histórico de buques", f.Vistos())
            Assert.Equal("", Control(Of Control)(forma, "txtViaje").Text)
            Assert.Equal("", Control(Of Control)(forma, "txtNombreBuque").Text)
            forma.Close()
        End Sub

        <Fact>
        Public Sub SinEspecificacionDeLosSellosNoSeGuarda()
            f.Entrar("agente")
            Dim forma As documentoAduanaSellos = Abrir()
            Llenar(forma)
            Control(Of Control)(forma, "txtEspecificacion").Text = ""
            f.Vistos()

            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe Capturar la descripcion", forma.errorProviderForm.GetError(Control(Of Control)(forma, "txtEspecificacion")))
            Assert.True(String.IsNullOrEmpty(forma.gobjEJBDocumento.nid))
            forma.Close()
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim nid As String = Aprobado()
            f.Entrar("aduana")
            Dim forma As documentoAduanaSellos = AbrirDeLaBandeja(f.Consultar(nid))

            forma.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", Control(Of Control)(forma, "txtEstado").Text)
            forma.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        ''' <summary>Customs reviews a request the day after its start date.</summary>
        <Fact>
        Public Sub LaAduanaRechazaUnaSolicitudYaIniciada()
            Dim nid As String = Aprobado()
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultiple = f.Consultar(nid).documentoAduanaMultiple(0)
            detalle.finicioOperacion = Format(Date.Today.AddDays(-1), "yyyy-MM-dd HH:mm:ss")
            Dim cifrado As New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = MdlGeneralesEX.mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, nid)}
            Mod_valmelix.WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(detalle, "U", Mod_valmelix.PAR_ClsValidaUsuario, cifrado)
            f.Entrar("aduana")
            Dim forma As documentoAduanaSellos = AbrirDeLaBandeja(f.Consultar(nid))

            forma.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            forma.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub ImprimeCrSellosConSusVehiculos()
            Dim nid As String = Aprobado()
            f.Entrar("aduana")
            Dim forma As documentoAduanaSellos = AbrirDeLaBandeja(f.Consultar(nid))
            Dim errores As New List(Of Exception)
            Dim manejador As New Threading.ThreadExceptionEventHandler(Sub(s, e) errores.Add(e.Exception))
            AddHandler Application.ThreadException, manejador
            Dim mostrado As Object
            Try
                forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()
                Application.DoEvents()
                Dim impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Last()
                mostrado = impresion.CrystalReportViewer1.ReportSource
                impresion.Close()
            Finally
                RemoveHandler Application.ThreadException, manejador
                forma.Close()
            End Try

            Assert.Empty(errores)
            Dim reporte As CrSellos = Assert.IsType(Of CrSellos)(mostrado)
            Dim texto As String = New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            Assert.Contains("Mercancia: SELLOS DE PLASTICO SERIE A", texto)
            Assert.Contains("RecintoFiscalizado: Recinto Fiscal Norte", texto)
            Assert.Contains("NombreBuque: Marea Azul", texto)
            Assert.Contains("XA1234B", texto)
        End Sub

    End Class

End Namespace
