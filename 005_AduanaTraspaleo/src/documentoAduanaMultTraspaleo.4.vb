' Loads, creates and updates one transshipment customs document by copying values between the
' form's controls and the shared web-service object gobjEJBDocumento. CrearDocumento fills the
' header and calls Autoasignar. Only if nid is then non-empty does it build a single
' documentoAduanaMultiple holding a single aduanaMultipleTraspaleo, send it with mode "I" and
' upload the listed files. actualizacionDeDocumento writes the controls into those existing
' element-0 objects, sends them with mode "U", then reloads them through obtenerDocumento.
' obtenerDocumento rebinds the catalog combos, replaces gobjEJBDocumento with the server copy and
' fills the controls from it. Session credentials in PAR_ValidaUsuario are copied into
' PAR_ClsValidaUsuario before each service call.
Imports MdlGeneralesEX

Partial Public Class documentoAduanaMultTraspaleo
    Inherits MdlGeneralesEX.DefaultForm
    Implements IPantallaDeDocumento

    ''' <summary>
    ''' Requires gobjEJBDocumento to already hold documentoAduanaMultiple(0) and its
    ''' aduanaMultipleTraspaleo(0), as left by obtenerDocumento or CrearDocumento. If either is
    ''' missing, the outer Catch returns False before anything is sent.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements IPantallaDeDocumento.actualizacionDeDocumento
        Dim valor As Boolean = False
        Dim i As Integer
        Dim ultimoUsuarioMod As String = ""
        Dim ultimaFMod As String = ""
        Try
            ' Like creation, this uses the fixed yyyy-MM-dd HH:mm:ss format.
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")

            gobjEJBDocumento.descripcion = txtComentariosSolicitante.Text

            gobjEJBDocumento.nid = CStr(gobjEJBDocumento.nid)

            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid

            ' Same fixed destination company value as CrearDocumento uses; keep the two in step or
            ' created and updated documents will differ.
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
            ' The end date is also taken from dtpFechaDeInicio, so start and end are stored equal,
            ' exactly as on creation.
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

            ' On update the customs agent is the document's requesting company. On creation it is
            ' the logged-in company (PAR_ValidaUsuario.nidempresa).
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidagenteaduanal = gobjEJBDocumento.empresa_Solicitante.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).patente = txtPatente.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).descripcion_de_mercancia = txtDescMerc.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).peso = txtPeso.Value.ToString
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).marca = txtMarca.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).contenedor_origen = txtContenedorOrigen.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).sello_origen = txtSelloOrigen.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).numero_de_Articulo23 = txtArticulo23.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).contenedor_destino = txtContenedorDestino.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).sello_destino = txtSelloDestino.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).numero_de_gafete = txtNoGafete.Text
            ' Stored as text here, while CrearDocumento assigns TipoTraspaleos.Value directly.
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidtipotraspaleo = CStr(TipoTraspaleos.Value)
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).tipo_de_traspaleo = TipoTraspaleos.Text()
            ' Reads the NID cell of the selected recinto row. With no row selected, SelectedRow is
            ' Nothing, and the outer Catch turns the resulting exception into False.
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidempresarecinto = CStr(cmbRecintos.SelectedRow.Cells("NID").Value)
            Dim oValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
            Dim respuesta As String = ""
            Dim obCifrado As New WSEDIV2ControlEJB.ClsCifrado
            Dim valoraCifrar As String = ""
            'enviando actualizacion
            Try
                ' Credentials are copied into a fresh object for this call, whereas creation sends
                ' the shared PAR_ClsValidaUsuario.
                oValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                oValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

                If Not oValidaUsuario Is Nothing Then
                    Try
                        valoraCifrar = gobjEJBDocumento.nid
                        ' The document nid is encrypted with the CifradoDocumento key and sent
                        ' alongside the document. obtenerDocumento uses CifradoDocumentoPlaneacion
                        ' instead.
                        obCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, valoraCifrar)
                        ' Mode "U" asks the service to update the record identified by
                        ' niddocumento. The reply string is kept in respuesta for the final
                        ' result.
                        respuesta = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), _
                                                                                 "U", _
                                                                                 oValidaUsuario,
                                                                                 obCifrado)
                        'respuesta esta ok. Ahora a cargar archivos. Solo si esta en la misma empresa
                        If PAR_ClsValidaUsuario.nidempresa.Equals(gobjEJBDocumento.nidempresa) = True Then


                            ' Files are uploaded only when the session company equals the
                            ' document's company. PAR_ClsValidaUsuario is filled by
                            ' obtenerDocumento or CrearDocumento. Each description is passed as
                            ' both first and third argument, with "N".
                            If UcArchivos1.Cuantos > 0 Then
                                For i = 0 To UcArchivos1.Cuantos - 1
                                    almacenarArchivo(UcArchivos1.Descripcion(i), _
                                                     "N", _
                                                     UcArchivos1.Descripcion(i))
                                Next
                            End If

                        End If


                    Catch ex As Exception
                        ' After this message respuesta stays empty, so the CBool at the end fails
                        ' and the method returns False.
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" + vbCrLf + _
                               "Código:clDocumento(2)")
                    End Try
                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" + vbCrLf + _
                           "Código:clDocumento(2)")

                End If


            Catch ex As Exception
                'buscando error en las opciones seleccionadas
                MsgBox("Error en conversion de objetos" + vbCrLf + _
                       "Código:clDocumento(2)")
            End Try
            ' Runs whether or not the service call succeeded, so capture controls and screen data
            ' always reflect the server's stored state afterwards.
            habilitarDeshabilitarCaptura()

            ' CInt throws if nid is not numeric; the outer Catch then returns False.
            obtenerDocumento(CInt(gobjEJBDocumento.nid))

            ' The service reply is text. CBool accepts "True"/"False" in any case or a numeric
            ' string, for example "1" gives True. An empty or other reply throws, and the outer
            ' Catch returns False.
            Return CBool(respuesta)
        Catch ex As Exception
            Return False

        End Try
    End Function


    ''' <summary>
    ''' Clears the auxiliary ARCHIVOS table. If relacion_Archivos is Nothing, Length throws and the
    ''' empty Catch swallows it. CrearDocumento ignores the return value.
    ''' </summary>
    Private Function ArchivosActualizaLista() As Boolean
        Dim i As Integer = 0
        Try
            'obteniendo documentos
            DS_Auxiliar.ARCHIVOS.Clear()

            For i = 0 To gobjEJBDocumento.relacion_Archivos.Length - 1
            Next

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Returns False only when nid is empty. In VB string comparison Nothing equals "", so a
    ''' Nothing nid also gives False; any other value gives True.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        Dim respuesta As Boolean = True

        'segun el estado de empaque.. Capturado, busco su existencia
        If gobjEJBDocumento.nid = "" Then
            'si  tiene ID, y no tiene folio, entonces solo se esta 
            respuesta = False
        End If

        Return respuesta

    End Function


    ''' <summary>
    ''' Returns True only when a nid was obtained, the "I" call replied true and every file upload
    ''' finished. Any exception returns False, possibly after the server already accepted the
    ''' document.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        Dim estadoCreacion As Boolean = False
        Dim strMensaje As String = ""
        Dim Resultado As Integer = 0
        Dim i As Integer = 0

        Try
            ' gTipoDocumento is set to Traspaleo in the Load handler, so the form must be loaded
            ' before creating.
            gobjEJBDocumento.tipodocumento = CStr(gTipoDocumento)

            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario

            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.descripcion = txtComentariosSolicitante.Text

            MyBase.obtenerCodigoDeDocumento("9")


            ' The nid check below depends on nid being filled by this point. If it is still empty,
            ' no service request is made.
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)

            'hasta que el servidor asigno un consecutivo, este es válido
            If gobjEJBDocumento.nid <> "" Then


                ' ReDim to index 0 creates a one-element array and discards any earlier entries;
                ' the traspaleo array below is rebuilt the same way.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0)
                gobjEJBDocumento.documentoAduanaMultiple(0) = New WSEDIV2ControlEJB.ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid

                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"

                'enlazando traspaleo
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0)
                ' The single traspaleo line every later step reads as aduanaMultipleTraspaleo(0).
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0) = New WSEDIV2ControlEJB.ClsAduanaMultipleTraspaleo

                ' For a new document the customs agent is the logged-in company.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidagenteaduanal = PAR_ValidaUsuario.nidempresa
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).patente = txtPatente.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).descripcion_de_mercancia = txtDescMerc.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).peso = txtPeso.Value.ToString
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).marca = txtMarca.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).contenedor_origen = txtContenedorOrigen.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).sello_origen = txtSelloOrigen.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).numero_de_Articulo23 = txtArticulo23.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).contenedor_destino = txtContenedorDestino.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).sello_destino = txtSelloDestino.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).numero_de_gafete = txtNoGafete.Text
                ' Here the recinto comes from the combo's Value, while update reads the selected
                ' row's NID cell.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidempresarecinto = CStr(cmbRecintos.Value)
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidtipotraspaleo = TipoTraspaleos.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).tipo_de_traspaleo = TipoTraspaleos.Text

                ' Shows the raw state code, whereas obtenerDocumento shows
                ' descripcion_estado_documento.
                txtEstado.Text = gobjEJBDocumento.estado_documento
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

                Dim obCifrado As New WSEDIV2ControlEJB.ClsCifrado
                Dim valoraCifrar As String = ""
                Dim wsDocumento As String = ""
                Dim oValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
                oValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                oValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa


                valoraCifrar = gobjEJBDocumento.nid.ToString
                obCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, valoraCifrar)


                ' Fills the shared credential object, which is also used later by the same-company
                ' check in actualizacionDeDocumento.
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

                ' Creation counts as successful only when the reply is true and the file uploads
                ' finish without an exception.
                wsDocumento = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, obCifrado)
                ' A reply CBool cannot convert throws, and the Catch returns False.
                If Not CBool(wsDocumento) Then Return False
                'respuesta esta ok. Ahora a cargar archivos


                If UcArchivos1.Cuantos > 0 Then
                    For i = 0 To UcArchivos1.Cuantos - 1
                        ' Same upload pattern as update, but without the same-company condition.
                        almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                    Next
                End If

                ArchivosActualizaLista()

                estadoCreacion = True
            Else
                'Hubo un problema..... No se pudo obtener un nuevo folio.. Avisar y cancelar el proceso..
                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Inicializado : estadoCreacion = False
            End If

            Return estadoCreacion
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Each catalog table is cleared before ReadXml so repeated calls, one per obtenerDocumento, do
    ''' not add the XML rows again. The files are read from the catalogos folder under the
    ''' executable's startup path.
    ''' </summary>
    Private Sub EnlazarControles() Implements IPantallaDeDocumento.EnlazarControles

        'enlazando catalogo ******************************************************************
        'Cargar alguna tabla de catalogo... 

        DS_Auxiliar.RECINTOS.Clear()
        DS_Auxiliar.ReadXml(System.Windows.Forms.Application.StartupPath & "\catalogos\RECINTOS.xml")

        ' The table is refilled before the binding source is reset and the combo rebound, so the
        ' combo lists the fresh rows.
        RECINTOSBindingSource.ResetBindings(False)
        RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.cmbRecintos.DataBind()

        'enlazando catalogo ******************************************************************
        'Cargar alguna tabla de catalogo... 

        DS_Auxiliar.TIPO_TRASPALEOS.Clear()
        DS_Auxiliar.ReadXml(System.Windows.Forms.Application.StartupPath & "\catalogos\TIPO_TRASPALEOS.xml")

        TRASPALEOSBinding.ResetBindings(False)
        TRASPALEOSBinding.DataMember = "TIPO_TRASPALEOS"
        Me.TipoTraspaleos.DataBind()

    End Sub


    ''' <summary>
    ''' The whole gobjEJBDocumento is replaced by the server's copy, which later updates modify in
    ''' place. Any exception, such as a missing element 0, only shows its message and may leave the
    ''' controls partly filled.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim documento As New WSEDIV2ControlEJB.ClsAduanaMultiple
        Dim oValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
        Dim obloqueoCifrado As New WSEDIV2ControlEJB.ClsCifrado

        Try
            ' Catalogs are bound first so the combo values set at the end can match loaded rows.
            EnlazarControles()
            obloqueoCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, CStr(nid))
            Dim wsDocumento As New WSEDIV2ControlEJB.AduanaMultipleDocumento
            PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, obloqueoCifrado)

            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion


            Dim estado_actual As enumEstadoDeDocumento : estado_actual = CType(gobjEJBDocumento.estado_documento, enumEstadoDeDocumento)
            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento

            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre + _
                               " " + gobjEJBDocumento.usuario_Solicitante.apellido_Paterno + _
                               " " + gobjEJBDocumento.usuario_Solicitante.apellido_Materno


            ' referencia is shown only briefly; later assignments overwrite the box with
            ' referenciaAduana, and the last assignment wins.
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor

            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana

            txtDescMerc.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).descripcion_de_mercancia
            txtNombreAgenteAduanal.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nombre_de_Agente_Aduanal
            txtContenedorOrigen.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).contenedor_origen
            txtContenedorDestino.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).contenedor_destino
            txtSelloOrigen.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).sello_origen
            txtSelloDestino.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).sello_destino
            txtNoGafete.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).numero_de_gafete
            txtArticulo23.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).numero_de_Articulo23
            ' Weight is written as text, while saving reads txtPeso.Value.
            txtPeso.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).peso
            txtMarca.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).marca
            cmbRecintos.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidempresarecinto
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            ' Only the start date is shown because start and end are saved equal.
            dtpFechaDeInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            txtPatente.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).patente
            TipoTraspaleos.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0).nidtipotraspaleo
            ' Lists the server's attached files in the file control.
            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


#Region "control en objetos"

    Private Sub BarraSuperior1_ApiIncidencias_Click() Handles BarraSuperior1.ApiIncidencias_Click

    End Sub

    ''' <summary>
    ''' When opened from a parent screen, closing reruns the parent's query so its list shows any
    ''' changes.
    ''' </summary>
    Private Sub documentoAduanaMultTraspaleo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If Not objParent Is Nothing Then
            objParent.ejecutarConsulta()
        End If

    End Sub

    Private Sub documentoAduanaMultTraspaleo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the document type CrearDocumento writes into tipodocumento.
        gTipoDocumento = mdlGenerales.enumTipoDocumento.Traspaleo


    End Sub

    Private Sub buscaPatente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buscaPatente.Click

        buscarAgenteAduanal("")


    End Sub

    Private Sub buscarAgenteAduanal(ByVal pTipoManiobra As String)

        Dim Arrresultado As New Collection

        ' The search returns a Collection, which is 1-based: item 3 is put in the patent box and
        ' item 2 in the agent name. If fewer than three items come back, Item throws and this
        ' method does not catch it.
        Arrresultado = busquedaEnCatalogo("AGENTE_ADUANAL", "DS", "", "", "CATALOGOS", "", "", _
                                         Nothing, _
                                         True, _
                                         Nothing)

        txtPatente.Text = Arrresultado.Item(3)
        txtNombreAgenteAduanal.Text = Arrresultado.Item(2)

    End Sub

    Private Sub txtPeso_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPeso.GotFocus
        ' Selecting all on focus lets typing replace the current weight.
        txtPeso.SelectAll()
    End Sub

    Private Sub txtNoGafete_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        txtNoGafete.SelectAll()
    End Sub

#End Region



End Class
