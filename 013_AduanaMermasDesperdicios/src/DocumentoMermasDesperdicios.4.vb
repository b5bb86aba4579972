' Form logic for a customs document of type MERMASDESP: it builds and registers the document
' through the WSEDIV2ControlEJB web service, rejects it, prints it with Crystal Reports, and
' handles its toolbar and field events. The shared object gobjEJBDocumento carries the data
' between steps. Creation fills documentoAduanaMultiple(0) and its single aduanaMultipleMerma(0)
' entry, and printing reads those same entries back, so printing depends on a document that has
' been created or loaded. gTipoDocumento is set on Load and then read by creation and by the
' entry-document search. gEstadoDocumentoActual drives which capture fields and toolbar buttons
' are enabled after a rejection.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales


Partial Public Class DocumentoMermasDesperdicios
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento


#Region "IMPRIMIR DOCUMENTO"
    ''' <summary>
    ''' Fills the CrMermass report and opens it in a FormaDeImpresion viewer. Most parameters come
    ''' from gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0), so that entry must
    ''' already be populated. If it is not, the exception is caught and the generic message is shown
    ''' instead of a report.
    ''' </summary>
    Sub imprimirDocumento() Implements MdlGeneralesEX.IPantallaDeDocumento.Imprimir


        Dim vForma As New MdlGeneralesEX.FormaDeImpresion
        Dim RptRepDanos As New CrMermass
        Dim varInstruccion As String = ""
        Dim L_ConectarBD As Boolean = False
        Dim cadena, cadena2 As String
        Me.Cursor = Cursors.WaitCursor
        Dim imagen As CrystalDecisions.CrystalReports.Engine.SubreportObject
        Try

            'report 
            RptRepDanos.Subreports(0).SetDataSource(UcVehiculos1.Vehiculos1)
            '########################################
            'CODIGO NECESARIO PARA HACER FUNCIONAR 
            'LA GENERACION DEL CODIGO DE BARRAS 
            'NIVEL CODIGO DE BARRAS

            PAR_DIRECTORIOROOT = Application.StartupPath
            ' Runs before the CODIGOBARRAS table of DS_Auxiliar1 is bound as the main report's data
            ' source below.
            generarCodigoBarras(DS_Auxiliar1)

            ' The barcode table filled just above becomes the main report's data source, while
            ' vehicles feed the first subreport.
            RptRepDanos.SetDataSource(DS_Auxiliar1.Tables("CODIGOBARRAS"))
            RptRepDanos.SetParameterValue("RecintoFiscalizado", cmbRecintos.Text)
            ' The request date is passed as text using the current culture's default date format,
            ' while the start and end dates are passed as DateTime values.
            RptRepDanos.SetParameterValue("FechaDeSolicitud", dtpFechaDeCreacion.Value.ToString)
            RptRepDanos.SetParameterValue("cantidad", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad)
            RptRepDanos.SetParameterValue("expedientefirma", firmaReportes)
            RptRepDanos.SetParameterValue("fechainicio", dtpFechaDeInicio.Value)
            RptRepDanos.SetParameterValue("fechatermino", dtpFechaDeFin.Value)
            RptRepDanos.SetParameterValue("pedimento", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).pedimento)
            RptRepDanos.SetParameterValue("recinto", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).recinto)
            RptRepDanos.SetParameterValue("porcentaje", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).porcentaje_del_total)
            RptRepDanos.SetParameterValue("cantidadBL", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad_Declarada_En_BL)
            RptRepDanos.SetParameterValue("razonsocial", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).empresa_Destino)
            RptRepDanos.SetParameterValue("ComentarioSolicitante", txtComentariosSolicitante.Text)
            ' Null customs and supervisor comments are replaced by fixed "No hay comentarios"
            ' texts, so the report never receives Nothing for these two parameters.
            If gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana IsNot Nothing Then
                RptRepDanos.SetParameterValue("ComentarioAduana", gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana)
            Else
                RptRepDanos.SetParameterValue("ComentarioAduana", "No hay comentarios")
            End If
            If gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor IsNot Nothing Then
                RptRepDanos.SetParameterValue("ComentarioFiscal", gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor)
            Else
                RptRepDanos.SetParameterValue("ComentarioFiscal", "No hay Comentarios")
            End If


            ' A patente of "ND" prints the company name alone. Any other value is appended in
            ' parentheses; for example, name "ACME" with patente "1234" prints "ACME(1234)".
            If gobjEJBDocumento.empresa_Solicitante.patente.Equals("ND") Then
                RptRepDanos.SetParameterValue("empresasolicitante", gobjEJBDocumento.empresa_Solicitante.razon_Social)
            Else
                RptRepDanos.SetParameterValue("empresasolicitante", gobjEJBDocumento.empresa_Solicitante.razon_Social + "(" + gobjEJBDocumento.empresa_Solicitante.patente + ")")

            End If
            RptRepDanos.SetParameterValue("codigodocumento", gobjEJBDocumento.codigo_de_documento)
            ' Builds a multi-line address with CR+LF breaks. For example, calle "Av 1", exterior
            ' "10", interior "B", colonia "Centro", ciudad "Tampico", estado "Tamps", CP "89000"
            ' yields "Av 1 / No. Exterior 10 -B / Centro,Colonia Tampico, / Tamps CP.89000", where
            ' "/" marks a line break. VB string concatenation treats a Nothing interior number as
            ' empty.
            cadena = ""
            cadena = cadena + gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).calle + ChrW(13) + ChrW(10) + " No. Exterior "
            cadena = cadena + gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Exterior + " -"

            cadena = cadena + gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Interior + " " + ChrW(13) + ChrW(10)
            cadena = cadena + gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).colonia + ",Colonia "
            cadena = cadena + gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).ciudad + ", " + ChrW(13) + ChrW(10)

            cadena = cadena + gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).estado + " CP."
            cadena = cadena + gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).codigo_Postal + " "
            RptRepDanos.SetParameterValue("direccion", cadena)
            RptRepDanos.SetParameterValue("proceso", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).proceso_destruccion)

            'CAMBIOS PARA HACER UN FORMATO DE IMPRESION EN UNA APLICACION WINDOWS
            vForma.CrystalReportViewer1.ReportSource = RptRepDanos

            ' The viewer is disposed and a new one is created and bound to the same report before
            ' the paper settings are applied and it is shown.
            vForma.Dispose()
            vForma = New MdlGeneralesEX.FormaDeImpresion()
            vForma.CrystalReportViewer1.ReportSource = RptRepDanos

            RptRepDanos.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperLetter
            RptRepDanos.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

            vForma.Show()
        Catch ex As Exception
            ' The catch does not rethrow, so the cursor reset below runs after both success and
            ' failure.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try

        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "RECHAZAR "
    ''' <summary>
    ''' Rejection runs only after the data validates and the document is updated. The form switches
    ''' to the rejected layout only when RechazarDocumento leaves gEstadoDocumentoActual as
    ''' Rechazado.
    ''' </summary>
    Sub Rechazar() Implements MdlGeneralesEX.IPantallaDeDocumento.Rechazar


        If validaDatos() Then
            If actualizacionDeDocumento() Then
                RechazarDocumento()
                If gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Then
                    habilitarDeshabilitarCaptura()
                    MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                    txtEstado.Text = "Rechazado"
                End If
            Else
                MessageBox.Show("Error el documento no puede ser actualizado")
            End If
        Else
            MessageBox.Show("Error de Validación de datos")
        End If


        ' These two calls run on every path, including validation or update failure, so capture
        ' fields and buttons always match the current state when the method ends.
        habilitarDeshabilitarCaptura()

        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

    End Sub


#End Region


    ''' <summary>
    ''' When this form was opened from a parent, that parent's query is re-run on close so its list
    ''' reflects any change made here.
    ''' </summary>
    Private Sub DocumentoMermasDesperdicios_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not pobjParent Is Nothing Then
            pobjParent.ejecutarConsulta()
        End If
    End Sub

    Private Sub DocumentoMermasDesperdicios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Creation, the catalog search and the entry-document lookup all read this document type.
        gTipoDocumento = enumTipoDocumento.MERMASDESP

    End Sub

#Region "VALIDA DATOS"
    ''' <summary>
    ''' Clears earlier error marks first, so only the errors found by this run of ValidaCampos are
    ''' shown. Any nonzero result from ValidaCampos means invalid.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim vresultado As Boolean = False
        Dim vmensajeerror As Integer = 0
        'limpiar mensaje de error
        MdlGeneralesEX.mdlGenerales.limpiarMensajeroDeError(Me, errorProviderForm)
        vmensajeerror = ValidaCampos()

        If vmensajeerror = 0 Then
            vresultado = True
        Else
            vresultado = False
        End If
        Return vresultado
    End Function

#End Region

#Region "GENERA DOCUMENTO"
    ''' <summary>
    ''' Creates the document. It first fills the header fields and requests a code, then builds one
    ''' ClsAduanaMultiple entry holding one merma entry plus the vehicle list, sends it to the web
    ''' service, and stores the attached files. It returns False when nid is empty, when the service
    ''' result converts to False, or on any exception, which is swallowed without a message.
    ''' </summary>
    Private Function generaDocumento() As Boolean

        Dim vresultado As Boolean = False
        Dim cadenaXML As String = ""
        Dim cuantos As Integer = 0
        Dim i As Integer = 0

        Try

            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.descripcion = Me.txtComentariosSolicitante.Text
            MyBase.obtenerCodigoDeDocumento("9")

            'ClsCifrado Y ClsValidaUsuario hacen posible la comunicacion con el EJB en web services
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)

            ' Continues only when gobjEJBDocumento.nid is non-empty after the preceding calls.
            ' Otherwise the state is reset to 0 and False is returned.
            If Not gobjEJBDocumento.nid = "" Then
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0)
                gobjEJBDocumento.documentoAduanaMultiple(0) = New MdlGeneralesEX.WSEDIV2ControlEJB.ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = cmbRecintos.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")

                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).AduanaMultipleMerma(0)
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0) = New MdlGeneralesEX.WSEDIV2ControlEJB.ClsAduanaMultipleMerma
                ' The entry document id comes from txtNidDocEntrada, or "0" when none is selected.
                If txtNidDocEntrada.Text = "" Then
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
                Else
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = txtNidDocEntrada.Text
                End If

                gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).proceso_destruccion = txtProceso.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).calle = txtCalle.Text

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad = txtCantidad.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).ciudad = txtCiudad.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).codigo_Postal = txtCP.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).colonia = txtColonia.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).descripcion = txtdescripcion.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).proceso_destruccion = txtProceso.Text

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).destino = ""
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).empresa_Destino = txtRazonsocial.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).estado = txtEntidadFederativa.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).nidempresa = cmbRecintos.Value 'ORIGINALMENTE ESTABA EN DESTINO
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Exterior = txtNoExterior.Value
                ' When the interior number box is empty, numero_Interior is left unset; printing
                ' later concatenates it as an empty string.
                If Not txtNoInterior.TextLength = 0 Then
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Interior = txtNoInterior.Text
                End If
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).porcentaje_del_total = txtPorcentaje.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).recinto = cmbRecintos.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad_Declarada_En_BL = cantidadDeclarada.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).pedimento = txtPedimento.Value

                ' When Cuantos is 0 this becomes ReDim (-1), which in VB gives an empty array, so
                ' the service receives no vehicle entries and the loop is skipped.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(UcVehiculos1.Cuantos - 1)

                If UcVehiculos1.Cuantos > 0 Then
                    i = 0
                    ' Copies each vehicle row by index from the vehicle control into a new
                    ' ClsAduanaMultipleVehiculos object.
                    For i = 0 To UcVehiculos1.Cuantos - 1
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i) = New MdlGeneralesEX.WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos

                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).placa_de_Vehiculo = UcVehiculos1.Placa(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).marca_de_Vehiculo = UcVehiculos1.Marca(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).modelo_de_Vehiculo = UcVehiculos1.Modelo(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).vehiculos_de_cargaPesada = UcVehiculos1.toneladas(i)
                    Next
                End If

                'SE COLOCA CARACTERISTICAS DEL DOCUMENTO EN CAPA
                txtEstado.Text = gobjEJBDocumento.estado_documento
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

                ' ----- Crea un instanciamiento de ClsCifrado y ClsValidadusuario
                Dim clscifrado As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsCifrado
                Dim vcadena As String = ""
                Dim vcadenaxml As String = ""

                Dim pValidaUsuario As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsValidaUsuario
                pValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                pValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                ' The document nid is encrypted with the CifradoDocumento setting and sent as
                ' PCifrado together with the global user object filled just below.
                vcadena = gobjEJBDocumento.nid.ToString()
                clscifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, vcadena)

                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario


                ' The service returns a string that CBool converts. For example, "57" converts to
                ' True and is stored as nidaduanamultiple, while "0" converts to False and the
                ' method returns False. A non-numeric, non-Boolean string throws, and the catch
                ' returns False.
                vcadenaxml = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, clscifrado)
                If Not CBool(vcadenaxml) Then Return False
                gobjEJBDocumento.documentoAduanaMultiple(0).AduanaMultipleMerma(0).nidaduanamultiple = vcadenaxml
                ' Files are stored only after a successful insert. Their Boolean result does not
                ' change vresultado.
                ArchivosActualizaLista()
                ' Reloads the document by nid so the form shows what the service now holds.
                obtenerDocumento(gobjEJBDocumento.nid)
                vresultado = True
            Else
                gEstadoDocumentoActual = 0
                vresultado = False
            End If

            Return vresultado
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

#Region "ArchivosActualiza"
    ''' <summary>
    ''' Stores each attached file listed in UcArchivos1 by its index, passing the description as
    ''' both the first and the third argument. It returns True when there are no files or all calls
    ''' succeed.
    ''' </summary>
    Private Function ArchivosActualizaLista() As Boolean
        Dim i As Integer = 0
        Try
            ' An exception stops storing the remaining files; the user is told and False is
            ' returned to the caller.
            If UcArchivos1.Cuantos > 0 Then
                i = 0
                For i = 0 To UcArchivos1.Cuantos - 1

                    almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                Next
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show("Problemas al almacenar los archivos del documento")
            Return False
        End Try


    End Function
#End Region

    Private Sub btnBuscarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDocumento.Click
        ' usar busqueda de catalogo (EJBDocumentos WS)
        Dim vDocumentosEntrada As New Collection
        ' y solo mandar el documento al control
        vDocumentosEntrada = MdlGeneralesEX.mdlGenerales.busquedaEnCatalogo("EJBDocumentos", "WS", gTipoDocumento, cmbTipoMovimiento.Value, "DS_EDICONTROL", "B", "", Nothing, True, Nothing)
        If Not vDocumentosEntrada Is Nothing Then
            If vDocumentosEntrada.Count > 0 Then
                Me.txtNidDocEntrada.Text = vDocumentosEntrada(1)
                Me.txtCodigoDocumentoEntrada.Text = vDocumentosEntrada(2)
            Else
                MsgBox("No existen Documentos de Entrada")
            End If
        End If
    End Sub

    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click

        Aprobar()

    End Sub

    ''' <summary>
    ''' Autoasignar, copy, left, right and undo have empty handlers, so those toolbar buttons do
    ''' nothing on this form.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click

    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()

    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click

    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click

    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click

    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click

        Guardar()

    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub

    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click

    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click

        Nuevo()

    End Sub


    Private Sub txtCodigoDocumentoEntrada_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigoDocumentoEntrada.ValueChanged
        If txtCodigoDocumentoEntrada.Text = "" Then
            Exit Sub
        End If
        Dim vfrm As New DocumentoMermasDesperdicios
        vfrm.MdiParent = MdlGeneralesEX.mdlGenerales.FPrincipal
        vfrm.Init(enumEstadoDeDocumento.Terminado, enumTipoDocumento.MERMASDESP, enumRolesUsuario.Operador, Me.txtNidDocEntrada.Text, Nothing, enumAccionesDeDocumento.NULO)
        ' The entry document opens as an MDI child of the main window.
        vfrm.Show()
        ' Set after Show so the opened entry document stays above other windows.
        vfrm.TopMost = True
    End Sub

    ''' <summary>
    ''' Selecting all the text on entering edit mode lets typing replace the current number; the
    ''' same is done for the other numeric fields below.
    ''' </summary>
    Private Sub txtCantidad_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCantidad.BeforeEnterEditMode
        txtCantidad.SelectAll()

    End Sub

    Private Sub txtPedimento_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPedimento.BeforeEnterEditMode
        txtPedimento.SelectAll()
    End Sub

    Private Sub cmbTipoMovimiento_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoMovimiento.SelectionChanged
        ' Only "Salida" allows choosing an entry document. Any other type clears both entry
        ' fields, so generaDocumento then sends niddocumentoEntrada as "0".
        If cmbTipoMovimiento.Text.Equals("Salida") Then
            btnBuscarDocumento.Enabled = True
            txtCodigoDocumentoEntrada.Enabled = True
        Else

            btnBuscarDocumento.Enabled = False
            txtCodigoDocumentoEntrada.Enabled = False

            txtCodigoDocumentoEntrada.Text = ""
            txtNidDocEntrada.Text = ""
        End If
    End Sub

    Private Sub txtPorcentaje_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPorcentaje.BeforeEnterEditMode
        txtPorcentaje.SelectAll()
    End Sub

    Private Sub cantidadDeclarada_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cantidadDeclarada.BeforeEnterEditMode
        cantidadDeclarada.SelectAll()
    End Sub

    Private Sub txtNoExterior_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNoExterior.BeforeEnterEditMode
        txtNoExterior.SelectAll()
    End Sub

#Region "Porcentaje"
    ''' <summary>
    ''' Runs whenever either quantity field loses focus.
    ''' </summary>
    Private Sub CalcularPorcentaje()
        Try

            ' The percentage is recalculated only when both quantities are positive and the
            ' declared total is at least the quantity. This guard also prevents division by zero.
            ' Example: 25 of a declared 200 gives 12.5. In any other case the previous percentage
            ' stays.
            If txtCantidad.Value > 0 AndAlso cantidadDeclarada.Value > 0 AndAlso cantidadDeclarada.Value >= txtCantidad.Value Then
                txtPorcentaje.Value = 100 * txtCantidad.Value / cantidadDeclarada.Value
            End If
            ' Runs even when the percentage was not recalculated, so it checks whatever value the
            ' percentage field currently holds.
            AlarmaPorcentaje()
        Catch ex As Exception
            MessageBox.Show("Problemas con el calculo de Porcentaje de Merma")
        End Try

    End Sub
    Private Sub txtCantidad_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.LostFocus
        CalcularPorcentaje()
    End Sub

    Private Sub cantidadDeclarada_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cantidadDeclarada.LostFocus
        CalcularPorcentaje()
    End Sub

#End Region

    ''' <summary>
    ''' Each change of the start date overwrites the end date with the same value, so the end date
    ''' has to be set after the start date.
    ''' </summary>
    Private Sub dtpFechaDeInicio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFechaDeInicio.ValueChanged
        dtpFechaDeFin.Value = dtpFechaDeInicio.Value
    End Sub

End Class
