' Part of the computer-equipment customs document form, this code copies the header fields, the
' vehicle list and the equipment grid into the single ClsAduanaMultiple record at
' gobjEJBDocumento.documentoAduanaMultiple(0). CrearDocumento sends that record to the
' WSEDIV2ControlEJB web service as an insert ("I"), and actualizacionDeDocumento sends it as an
' update ("U"); each then stores the attached files through almacenarArchivo. obtenerDocumento
' works the other way: it replaces gobjEJBDocumento with the service's copy and refills the
' controls, the grid and the vehicle and file user controls. Every service call is paired with the
' current user's company and user ids and with the document nid encrypted through Encriptado. On
' load, the recinto catalog is bound from a local XML file and gTipoDocumento is set, and later
' both creation and the entry-document search depend on that value.
Imports MdlGeneralesEX
Imports System.Windows.Forms
Imports MdlGeneralesEX.Mod_valmelix
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.WSEDIV2ControlEJB

Partial Public Class documentoComputo
    Inherits DefaultForm
    Implements IPantallaDeDocumento

    ''' <summary>
    ''' Saves edits to an existing document by refilling documentoAduanaMultiple(0) in place from
    ''' the controls, sending it with "U", storing the listed files and reloading the form from the
    ''' server. The record is not recreated here, so if element 0 is Nothing the first assignment
    ''' throws and the outer Catch returns False.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements IPantallaDeDocumento.actualizacionDeDocumento
        Dim credenciales As ClsValidaUsuario
        Dim valor As Boolean = False
        Dim documentoCripto As ClsCifrado
        Dim nidDcumento As String = ""
        Dim rc As String = ""
        Dim i As Integer
        Dim nid As String = ""
        Dim codigo As String = ""
        Try
            gobjEJBDocumento.nid = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = cmbRecinto.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtDescripcion.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value
            ' An empty entry-document box is sent as 0. Otherwise the text is assigned as it is,
            ' normally the nid placed there by btnBuscarDocumento_Click or obtenerDocumento.
            If txtNidDocEntrada.Text.Length = 0 Then
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = 0
            Else
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = txtNidDocEntrada.Text
            End If

            ' ReDim to Cuantos - 1 gives exactly Cuantos slots and drops the previous vehicles.
            ' With no vehicles this becomes ReDim(-1), a zero-length array, so the service
            ' receives an empty list.
            ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(UcVehiculos1.Cuantos - 1)
            If UcVehiculos1.Cuantos > 0 Then
                For i = 0 To UcVehiculos1.Cuantos - 1
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i) = New ClsAduanaMultipleVehiculos
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).placa_de_Vehiculo = UcVehiculos1.Placa(i)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).marca_de_Vehiculo = UcVehiculos1.Marca(i)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).modelo_de_Vehiculo = UcVehiculos1.Modelo(i)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).vehiculos_de_cargaPesada = UcVehiculos1.toneladas(i)
                Next
            Else

            End If

            ' aduanaMultipleComputo is rebuilt here with one new element per grid row.
            ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(gridRelacionEquipo.Rows.Count - 1)
            ' Each grid row becomes one element, so 3 rows give indices 0 to 2. A cell whose Value
            ' is Nothing makes ToString throw, and the outer Catch then returns False before
            ' anything is sent.
            For j As Integer = 0 To (gridRelacionEquipo.Rows.Count - 1)
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j) = New ClsAduanaMultipleComputo
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).descripcion = gridRelacionEquipo.Rows(j).Cells("DESCRIPCION").Value.ToString
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).marca = gridRelacionEquipo.Rows(j).Cells("MARCA").Value.ToString
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).modelo = gridRelacionEquipo.Rows(j).Cells("MODELO").Value.ToString
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).serie = gridRelacionEquipo.Rows(j).Cells("SERIE").Value.ToString
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).uso = gridRelacionEquipo.Rows(j).Cells("USO").Value.ToString
                ' Every equipment element receives the same responsible person from
                ' txtResponsable; obtenerDocumento reads it back from element 0 only.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).responsable = txtResponsable.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).numerofactura = gridRelacionEquipo.Rows(j).Cells("FACTURA").Value.ToString
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).observaciones = gridRelacionEquipo.Rows(j).Cells("OBSERVACIONES").Value.ToString
            Next
            credenciales = New ClsValidaUsuario
            rc = ""
            documentoCripto = New ClsCifrado
            nidDcumento = ""
            Try
                credenciales.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                credenciales.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
                If Not credenciales Is Nothing Then
                    Try
                        nidDcumento = gobjEJBDocumento.nid
                        ' The document nid is encrypted with the CifradoDocumento key and sent
                        ' alongside the record, the same pairing CrearDocumento uses.
                        documentoCripto.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, nidDcumento)
                        ' The reply string is kept in rc and becomes this method's result.
                        rc = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "U", credenciales, documentoCripto)
                        ' Files are stored only when the shared user's company equals the company
                        ' that owns the document; otherwise the update is still sent, but no files
                        ' are stored. Each file is passed its Descripcion twice, with "N".
                        If Mod_valmelix.PAR_ClsValidaUsuario.nidempresa.Equals(gobjEJBDocumento.nidempresa) Then
                            If UcArchivos1.Cuantos > 0 Then
                                For i = 0 To UcArchivos1.Cuantos - 1
                                    almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                                Next
                            End If
                        End If

                    Catch ex As Exception
                        ' A failure in the service call or in a file upload is only reported.
                        ' Execution continues to the refresh below, and rc stays empty if the call
                        ' itself threw.
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" + vbCrLf + "Código:clDocumento(2)")
                    End Try
                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" + vbCrLf + "Código:clDocumento(2)")
                End If

            Catch ex As Exception
                MsgBox("Error en conversion de objetos" + vbCrLf + "Código:clDocumento(2)")
            End Try
            ' These run whatever happened above, so after any attempt the controls are refilled
            ' from the server's copy and unsaved edits on screen are replaced.
            habilitarDeshabilitarCaptura()
            obtenerDocumento(gobjEJBDocumento.nid)

            ' rc is converted to Boolean on return: a reply of "True" gives True, while an empty
            ' rc from a failed call cannot be converted, so the outer Catch returns False.
            Return rc
        Catch ex As Exception

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Has no body, so it returns False; CrearDocumento calls it and ignores the result.
    ''' </summary>
    Private Function ArchivosActualizaLista() As Boolean
    End Function

    ''' <summary>
    ''' True only when gobjEJBDocumento already carries a non-empty nid.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        Dim valor As Boolean = True
        If gobjEJBDocumento.nid = "" Then
            valor = False
        Else

        End If
        Return valor
    End Function
    ''' <summary>
    ''' Crea el documento
    ''' </summary>
    ''' <returns>Devuelve un booleando</returns>
    Private Function CrearDocumento() As Boolean
        Dim nidDcumento As String = ""
        Dim valor As Boolean = False
        Dim cuantos As Integer = 0
        Dim i As Integer = 0
        Dim habilitar As Integer = 0
        Dim aduanaMultipleComputo As ClsAduanaMultipleComputo
        Dim documentoCripto As ClsCifrado
        Dim RC As String = ""
        Dim rcc As String = ""
        Dim credenciales As ClsValidaUsuario
        Try
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            MyBase.obtenerCodigoDeDocumento("9")
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)
            ' The record is built only if gobjEJBDocumento.nid is non-empty once
            ' obtenerCodigoDeDocumento and Autoasignar return. Otherwise no service call is made
            ' and False is returned.
            If gobjEJBDocumento.nid <> "" Then
                ' ReDim replaces the array with one empty slot, so any record left from an earlier
                ' document is dropped before the new one is filled.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0)
                gobjEJBDocumento.documentoAduanaMultiple(0) = New ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = cmbRecinto.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtDescripcion.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value
                If txtNidDocEntrada.Text.Length = 0 Then
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = 0
                Else
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = txtNidDocEntrada.Text
                End If
                ' As in actualizacionDeDocumento, zero vehicles produce ReDim(-1) and therefore an
                ' empty vehicle array.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(UcVehiculos1.Cuantos - 1)
                If UcVehiculos1.Cuantos > 0 Then
                    For i = 0 To UcVehiculos1.Cuantos - 1
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i) = New ClsAduanaMultipleVehiculos
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).placa_de_Vehiculo = UcVehiculos1.Placa(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).marca_de_Vehiculo = UcVehiculos1.Marca(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).modelo_de_Vehiculo = UcVehiculos1.Modelo(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).vehiculos_de_cargaPesada = UcVehiculos1.toneladas(i)
                    Next
                Else
                End If
                cuantos = gridRelacionEquipo.Rows.Count
                ' A grid with 0 rows yields ReDim(-1), an empty equipment list. Otherwise each row
                ' maps to one element that carries the shared responsible person.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(cuantos - 1)
                For i = 0 To cuantos - 1
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i) = New ClsAduanaMultipleComputo
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).descripcion = gridRelacionEquipo.Rows(i).Cells("DESCRIPCION").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).marca = gridRelacionEquipo.Rows(i).Cells("MARCA").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).modelo = gridRelacionEquipo.Rows(i).Cells("MODELO").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).serie = gridRelacionEquipo.Rows(i).Cells("SERIE").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).uso = gridRelacionEquipo.Rows(i).Cells("USO").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).responsable = txtResponsable.Text
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).numerofactura = gridRelacionEquipo.Rows(i).Cells("FACTURA").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(i).observaciones = gridRelacionEquipo.Rows(i).Cells("OBSERVACIONES").Value.ToString
                Next
                ' Status and code are shown before the insert is sent, so they stay on screen even
                ' if the service later rejects the document.
                txtEstado.Text = CStr(gobjEJBDocumento.estado_documento)
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                documentoCripto = New ClsCifrado
                nidDcumento = ""
                rcc = ""
                credenciales = New ClsValidaUsuario

                credenciales.nidusuario = PAR_ValidaUsuario.nidusuario
                credenciales.nidempresa = PAR_ValidaUsuario.nidempresa
                nidDcumento = gobjEJBDocumento.nid.ToString
                documentoCripto.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, nidDcumento)

                ' The shared PAR_ClsValidaUsuario is refreshed from the logged-in user, and the
                ' insert call receives it, not the local credenciales. actualizacionDeDocumento
                ' later compares its nidempresa with the document's owner.
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                ' Success means the call returned without an exception and the returned rcc is
                ' true.
                rcc = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, documentoCripto)
                ' CBool turns the reply into the result. "False" returns at once without storing
                ' files, and a reply that cannot be converted throws and is caught as False.
                If Not CBool(rcc) Then Return False
                ' Files are stored only after a successful insert, and here with no company
                ' comparison.
                If UcArchivos1.Cuantos > 0 Then
                    For i = 0 To UcArchivos1.Cuantos - 1
                        almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                    Next
                End If
                ArchivosActualizaLista()
                valor = True
            Else
                ' When no nid was obtained, the global gEstadoDocumentoActual is set to Cancelado.
                gEstadoDocumentoActual = enumEstadoDeDocumento.Cancelado
                valor = False
            End If
            Return valor
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reloads the RECINTOS catalog from catalogos\RECINTOS.xml under the application's startup
    ''' folder. The table is cleared first because ReadXml adds rows to an existing table, so a
    ''' repeated call would otherwise list every recinto twice in cmbRecinto. The binding source is
    ''' then reset and the combo rebound so it shows the fresh rows.
    ''' </summary>
    Private Sub EnlazarControles() Implements IPantallaDeDocumento.EnlazarControles
        DS_Auxiliar1.RECINTOS.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath + "\catalogos\RECINTOS.xml")
        RECINTOSBindingSource.ResetBindings(False)
        RECINTOSBindingSource.DataMember = "RECINTOS"
        cmbRecinto.DataBind()
    End Sub

    ''' <summary>
    ''' Fetches document nid from the service and refills the whole form. gobjEJBDocumento is
    ''' replaced by the returned object, which discards anything built locally;
    ''' actualizacionDeDocumento calls this afterwards to resync. Any exception, such as a reply
    ''' without element 0 or with a Nothing equipment array, is shown as a message and leaves the
    ''' form partly filled.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim cripto As ClsCifrado

        Dim credenciales As New ClsValidaUsuario
        cripto = New ClsCifrado
        Dim i As Integer
        Dim estado As enumEstadoDeDocumento
        Dim RC As AduanaMultipleDocumento
        Try
            ' Unlike the two save paths, which use CifradoDocumento, this query encrypts the nid
            ' with the CifradoDocumentoPlaneacion key.
            cripto.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)
            RC = New AduanaMultipleDocumento
            ' The shared credentials are refreshed from the logged-in user before the query, as
            ' CrearDocumento also does.
            Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
            Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, cripto)
            fechaInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            fechaFin.Value = gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion
            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            estado = gobjEJBDocumento.estado_documento
            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Paterno + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            Dim cuantos As Integer
            Dim j As Integer
            Dim observaciones As String
            Dim nfactura As String
            ' txtReferenciaAduana is first set from referencia and then overwritten from
            ' referenciaAduana. referenciaAduana is therefore what the user sees and what the save
            ' methods send back.
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            txtDescripcion.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            cmbTipoMovimiento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento
            cmbRecinto.Value = gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino
            ' The entry-document code is filled only when an entry nid exists. Otherwise the code
            ' box is cleared.
            If gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada Is Nothing Then
                txtNidDocEntrada.Text = ""
                txtCodigoDocumentoEntrada.Text = ""
            Else
                txtNidDocEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada.ToString
                txtCodigoDocumentoEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).codigoDocEntrada.ToString
            End If

            cuantos = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo.Length
            ' The grid table is cleared first so loading another document does not append to the
            ' previous document's rows.
            DS_Auxiliar1.Tables("RelacionEquipo").Clear()
            For j = 0 To cuantos - 1
                observaciones = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).observaciones
                nfactura = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).numerofactura
                ' A factura or observaciones value of Nothing becomes an empty string so
                ' AddRelacionEquipoRow receives text. The other columns are converted directly,
                ' and a Nothing in any of them throws.
                If nfactura Is Nothing Then nfactura = "" Else nfactura = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).numerofactura.ToString
                If observaciones Is Nothing Then observaciones = "" Else observaciones = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).observaciones.ToString
                ' The responsible person is taken from element 0 on every pass, which matches the
                ' save methods writing one txtResponsable value into every element.
                txtResponsable.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(0).responsable
                DS_Auxiliar1.RelacionEquipo.AddRelacionEquipoRow(gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).descripcion.ToString, gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).marca.ToString, gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).modelo.ToString, gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).serie.ToString, gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleComputo(j).uso.ToString, nfactura, observaciones)
            Next
            ' AcceptChanges marks the freshly loaded rows as unchanged before the grid's binding
            ' source points at the table.
            DS_Auxiliar1.AcceptChanges()
            RelacionEquipoBindingSource.DataSource = DS_Auxiliar1.RelacionEquipo
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            ' Vehicles and attached files are handed to their user controls, whose Cuantos counts
            ' are what the save methods loop over.
            UcVehiculos1.AgregarVehiculos(gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos)
            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub BarraSuperior1_ApiIncidencias_Click() Handles BarraSuperior1.ApiIncidencias_Click

    End Sub

    ''' <summary>
    ''' Abre formulario de busqueda de catalogo de aduanal
    ''' </summary>
    Private Sub buscarAgenteAduanal(ByVal pTipoManiobra As String)
        Dim col As New Microsoft.VisualBasic.Collection
        col = mdlGenerales.busquedaEnCatalogo("AGENTE_ADUANAL", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

    End Sub

    ''' <summary>
    ''' The controls are bound first, and then gTipoDocumento is set. CrearDocumento stamps that
    ''' type on new documents, and btnBuscarDocumento_Click filters its search by it.
    ''' </summary>
    Private Sub documentoComputo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EnlazarControles()
        gTipoDocumento = enumDoc.DocumentoComputo

    End Sub

    ''' <summary>
    ''' Searches EJBDocumentos through the web service for documents of gTipoDocumento and the
    ''' selected movement type.
    ''' </summary>
    Private Sub btnBuscarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDocumento.Click
        Dim col As New Microsoft.VisualBasic.Collection
        col = mdlGenerales.busquedaEnCatalogo("EJBDocumentos", "WS", gTipoDocumento, cmbTipoMovimiento.Value, "DS_EDICONTROL", "B", "", Nothing, True, Nothing)
        ' The returned Collection is 1-based: item 1 fills txtNidDocEntrada, which both save
        ' methods send as niddocumentoEntrada, and item 2 is the code shown beside it. A Nothing
        ' result changes nothing silently, while an empty result shows a message.
        If col IsNot Nothing Then
            If col.Count > 0 Then
                txtCodigoDocumentoEntrada.Text = col(2)
                txtNidDocEntrada.Text = col(1)
            Else
                MsgBox("No existen Documentos de Entrada")
            End If
        End If


    End Sub

End Class
