' Captures, creates, updates and reloads a fuel-supply customs document on a Windows form,
' exchanging it with the WSEDIV2ControlEJB web service. All paths share the global
' gobjEJBDocumento: generacionDeDocumento builds its nested graph (one documentoAduanaMultiple
' entry holding one aduanaMultipleSuministro entry plus a vehicle array) from the controls and
' sends it with "I". actualizacionDeDocumento overwrites that same graph and sends it with "U".
' obtenerDocumento replaces the global with the server copy and pushes it back into the controls.
' Updating therefore needs the graph to exist first, either from a prior generation or a load, and
' every update ends by reloading from the server.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports System.Drawing.Printing
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports MdlGeneralesEX

Partial Public Class documentoAduanaMultSuministro
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

#Region "Variables Locales"

    ''' <summary>
    ''' Returns True only when ValidaCampos reports zero errors; earlier error icons are cleared
    ''' first so marks from a previous attempt do not linger on fields that are now valid.
    ''' </summary>
    Private Function validaDatos() As Boolean

        Dim err As Integer
        Dim bRes As Boolean = False

        err = 0

        ' Both the helper and Clear run so that errors shown on child controls and on the form's
        ' provider are removed before revalidating.
        limpiarMensajeroDeError(Me, Me.errorProviderForm)
        Me.errorProviderForm.Clear()

        err = ValidaCampos()

        If err = 0 Then
            bRes = True
        Else
            bRes = False
        End If

        Return bRes
    End Function


#End Region


#Region "Metodos de Actualizacion"
    ''' <summary>
    ''' Método que realiza la actualización de un documento
    ''' </summary>
    ''' <returns>
    ''' False = falla en la actualización
    ''' True = Actualización satisfactoria
    ''' </returns>
    Private Function actualizacionDeDocumento() As Boolean Implements MdlGeneralesEX.IPantallaDeDocumento.actualizacionDeDocumento
        ' Sends the edited document with operation "U" and then reloads it from the server.
        ' Returns True only when the service call and the file-saving loop finish without an
        ' exception; any earlier failure returns False.
        Dim BRes As Boolean = False
        Dim i As Int32
        Dim sRes As String = ""
        Dim nidArchivo As String = ""
        Try
            ''Documento
            gobjEJBDocumento.nid = gobjEJBDocumento.nid

            ' Assumes documentoAduanaMultiple(0) and its aduanaMultipleSuministro(0) already
            ' exist; if they are Nothing, the outer Catch returns False without a message.
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
            ' Dates travel as text in year-month-day order with a 24-hour clock, the same format
            ' generacionDeDocumento uses, so both paths store comparable values.
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(Me.fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(Me.fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = Me.cmbTipoMovimiento.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = Me.txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = Me.txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = Me.txtobservacionessupervisor.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = 0
            ' The supplying vessel is copied only when the displayed supply type text is
            ' "Maritima"; for other types the previous values in the object are left as they were.
            If Me.cmbSuministro.Text = "Maritima" Then
                gobjEJBDocumento.documentoAduanaMultiple(0).nombre_de_buque = Me.txtBuqueSuministra.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).nidbuque = Me.txtNidBuqueSuministra.Text
            End If

            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).cantidad = Me.txtCantidad.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).descripcion = Me.txtDescMerc.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).capacidad_de_tanques = Me.txtCapacidad.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidtipocombustible = Me.cmbCombustible.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).tipo_de_Combustible = Me.cmbCombustible.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidtiposuministro = Me.cmbSuministro.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).tipo_de_suministro = Me.cmbSuministro.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidbuquesuministro = Me.txtNidBuque.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).buque_suministrado = Me.txtBuque.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidviaje = Me.txtViaje.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nombre_del_Muelle = Me.txtMuelle.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidmuelle = Me.txtNidMuelle.Text

            ' ReDim without Preserve discards the old vehicle array and rebuilds it from the grid
            ' control, so deleted rows disappear. When Cuantos is 0 the bound is -1, which gives
            ' an empty array rather than an error.
            ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(Me.UcVehiculos1.Cuantos - 1)

            If Me.UcVehiculos1.Cuantos > 0 Then
                For i = 0 To Me.UcVehiculos1.Cuantos - 1
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i) = New WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).placa_de_Vehiculo = Me.UcVehiculos1.Placa(i)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).marca_de_Vehiculo = Me.UcVehiculos1.Marca(i)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).modelo_de_Vehiculo = Me.UcVehiculos1.Modelo(i)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).vehiculos_de_cargaPesada = Me.UcVehiculos1.toneladas(i)
                Next

            End If

            Dim objValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
            Dim sToken As String = ""
            Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
            Dim sCadenaCifrada As String = ""

            Try

                ' The placeholder created above is replaced by the result of
                ' crearObjetoValidausuario; a Nothing result takes the Else branch and nothing is
                ' sent.
                objValidaUsuario = crearObjetoValidausuario()

                If Not objValidaUsuario Is Nothing Then
                    Try
                        sCadenaCifrada = gobjEJBDocumento.nid
                        ' The document id is passed through Encriptado with the document setting
                        ' and sent next to the payload, as on the insert path.
                        objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, sCadenaCifrada)

                        ' The returned string is not examined here; success is assumed once the
                        ' call returns without throwing.
                        sToken = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "U", objValidaUsuario, objCifrado)

                        ''guardamos archivos
                        ArchivosActualizaLista()
                        ' Attachments are stored only when the logged-in company owns the document
                        ' and the files control has rows; each file's description is used for both
                        ' name arguments, with "N" as the mode.
                        If PAR_ClsValidaUsuario.nidempresa.Equals(gobjEJBDocumento.nidempresa) AndAlso Me.UcArchivos1.Cuantos > 0 Then
                            For i = 0 To Me.UcArchivos1.Cuantos - 1
                                almacenarArchivo(Me.UcArchivos1.Descripcion(i), "N", Me.UcArchivos1.Descripcion(i))
                            Next
                        End If

                        BRes = True
                    Catch ex As Exception
                        ' A failure in the call or the file loop leaves BRes False, but execution
                        ' still continues to the re-enable and reload steps below.
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & Chr(13) & Chr(10) & "Código:clDocumento(2)")
                    End Try

                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & Chr(13) & Chr(10) & "Código:clDocumento(2)")

                End If
            Catch ex As Exception
                MsgBox("Error en conversion de objetos" & Chr(13) & Chr(10) & "Código:clDocumento(2)")

            End Try

            ' Runs whatever the outcome, so the form is always re-enabled and shows the server's
            ' current copy. obtenerDocumento also replaces gobjEJBDocumento, discarding unsaved
            ' local edits.
            habilitarDeshabilitarCaptura()
            obtenerDocumento(gobjEJBDocumento.nid)

            Return BRes
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function ArchivosActualizaLista() As Boolean

    End Function
#End Region

#Region "Funciones de Grabación"
    ''' <summary>
    ''' Treats an empty nid as "not yet created"; the generate/update choice relies on this check.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean

        Dim bRes As Boolean = True

        If gobjEJBDocumento.nid = "" Then
            bRes = False
        End If

        Return bRes
    End Function

    ''' <summary>
    ''' Creates a new document: fills header fields, lets the base form assign the code and id,
    ''' builds the full graph from the controls, and sends it with "I". Returns False if no id was
    ''' assigned, if the service result is not True, or on any exception.
    ''' </summary>
    Private Function generacionDeDocumento() As Boolean
        Dim BRes As Boolean = False
        Dim sRes As String = ""
        Dim num As Int32 = 0
        Dim i As Int32 = 0

        Try
            ' gTipoDocumento is set in the Load handler, so the form must have loaded before this
            ' runs.
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario

            gobjEJBDocumento.fechacreacion = Format(Me.dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")


            ' Header fields above must be set before this base call; the check below treats a
            ' still-empty nid as a failure to obtain a code.
            MyBase.obtenerCodigoDeDocumento("9")
            Me.Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)

            If (gobjEJBDocumento.nid <> "") Then

                ' ReDim(0) creates a one-element array whose slot is Nothing, so the next line
                ' must allocate the object before any field is set.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0)
                gobjEJBDocumento.documentoAduanaMultiple(0) = New WSEDIV2ControlEJB.ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(Me.fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(Me.fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = Me.cmbTipoMovimiento.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = Me.txtComentariosSolicitante.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = Me.txtReferenciaAduana.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = Me.txtobservacionessupervisor.Text
                If Me.cmbSuministro.Text = "Maritima" Then
                    gobjEJBDocumento.documentoAduanaMultiple(0).nombre_de_buque = Me.txtBuqueSuministra.Text
                    gobjEJBDocumento.documentoAduanaMultiple(0).nidbuque = Me.txtNidBuqueSuministra.Text
                End If
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = 0

                ' As on the update path, a count of 0 yields an empty array (bound -1), and the
                ' loop below is skipped.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(Me.UcVehiculos1.Cuantos - 1)

                If Me.UcVehiculos1.Cuantos > 0 Then
                    For i = 0 To Me.UcVehiculos1.Cuantos - 1
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i) = New WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).placa_de_Vehiculo = Me.UcVehiculos1.Placa(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).marca_de_Vehiculo = Me.UcVehiculos1.Marca(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).modelo_de_Vehiculo = Me.UcVehiculos1.Modelo(i)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(i).vehiculos_de_cargaPesada = Me.UcVehiculos1.toneladas(i)
                    Next

                End If

                ' Exactly one supply line is sent; the form has no way to capture more than one.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0)
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0) = New WSEDIV2ControlEJB.ClsAduanaMultipleSuministro
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).cantidad = Me.txtCantidad.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).descripcion = Me.txtDescMerc.Text

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).capacidad_de_tanques = Me.txtCapacidad.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidtipocombustible = Me.cmbCombustible.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).tipo_de_Combustible = Me.cmbCombustible.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidtiposuministro = Me.cmbSuministro.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).tipo_de_suministro = Me.cmbSuministro.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidbuquesuministro = Me.txtNidBuque.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).buque_suministrado = Me.txtBuque.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidviaje = Me.txtViaje.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nombre_del_Muelle = Me.txtMuelle.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidmuelle = Me.txtNidMuelle.Text

                ' State and code come from the header filled by the base call, so they appear on
                ' screen even if the send below fails.
                Me.txtEstado.Text = gobjEJBDocumento.estado_documento
                Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

                Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
                Dim sCadenaCifrada As String = ""
                Dim sToken As String = ""
                Dim objValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario

                objValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                objValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa

                sCadenaCifrada = gobjEJBDocumento.nid.ToString
                objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, sCadenaCifrada)

                ' The shared credential object is what gets sent, so it is synced with the current
                ' user and company first; obtenerDocumento later uses the same object.
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

                sToken = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, objCifrado)
                ' CBool accepts "True"/"False" or numeric text (e.g. "0" is False, "1" is True);
                ' any other text throws and the Catch returns False. A False result returns before
                ' any file is stored.
                If Not CBool(sToken) Then Return False
                ' Files are stored only after the insert succeeded, so attachments are never saved
                ' against a document the server rejected.
                If Me.UcArchivos1.Cuantos > 0 Then
                    For i = 0 To Me.UcArchivos1.Cuantos - 1
                        almacenarArchivo(Me.UcArchivos1.Descripcion(i), "N", Me.UcArchivos1.Descripcion(i))
                    Next
                End If
                ArchivosActualizaLista()
                BRes = True
            Else
                ' Marks the current state as unknown so callers can tell no document exists.
                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Desconocido
                BRes = False
            End If
            Return BRes
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

#Region "Acciones de interfaz de usuario"

    ''' <summary>
    ''' Lets the opening screen refresh its query so a newly created or updated document shows up in
    ''' its list.
    ''' </summary>
    Private Sub documentoAduanaMultSuministro_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not (objParent Is Nothing) Then
            objParent.ejecutarConsulta()
        End If
    End Sub

    ''' <summary>
    ''' Clearing the table before ReadXml keeps rows from doubling when this runs more than once;
    ''' the catalog file is read from the catalogos folder beside the executable. Bindings are reset
    ''' and the combo rebound so it shows the reloaded rows.
    ''' </summary>
    Private Sub EnlazarControles() Implements MdlGeneralesEX.IPantallaDeDocumento.EnlazarControles
        'Tipo de combustible
        Me.DS_Auxiliar.TIPO_COMBUSTIBLE.Clear()
        Me.DS_Auxiliar.ReadXml(Application.StartupPath & "\catalogos\TIPO_COMBUSTIBLE.xml")
        Me.COMBUSTIBLEBinding.ResetBindings(False)
        Me.COMBUSTIBLEBinding.DataMember = "TIPO_COMBUSTIBLE"
        Me.cmbCombustible.DataBind()
    End Sub
    ''' <summary>
    ''' Fetches the document by id and fills every control from it. Any exception, such as a missing
    ''' documentoAduanaMultiple(0) or supply entry, is shown as a message and leaves the controls
    ''' partly filled.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Int32) Implements MdlGeneralesEX.IPantallaDeDocumento.obtenerDocumento
        Dim objValidaCredenciales As New WSEDIV2ControlEJB.ClsValidaUsuario
        Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
        Dim objDocumento As WSEDIV2ControlEJB.AduanaMultipleDocumento
        Dim estadoActualDocumento As mdlGenerales.enumEstadoDeDocumento
        Try
            ' The id is passed through Encriptado with the planning setting here, not the document
            ' setting used by the save paths.
            objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)
            objDocumento = New WSEDIV2ControlEJB.AduanaMultipleDocumento
            ' Replaces the shared global, so later updates edit the server copy rather than any
            ' earlier local graph.
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, objCifrado)

            ' Joins name and both surnames with single spaces; an empty part leaves a double
            ' space.
            Me.txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            Me.dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            estadoActualDocumento = CType(gobjEJBDocumento.estado_documento, mdlGenerales.enumEstadoDeDocumento)

            Me.txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento

            estadoActualDocumento.ToString()
            Me.fechaInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            Me.fechaFin.Value = gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion
            Me.cmbTipoMovimiento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento
            Me.txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            Me.txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            Me.txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            Me.txtViaje.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidviaje
            Me.txtMuelle.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nombre_del_Muelle
            Me.txtNidMuelle.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidmuelle
            Me.txtBuque.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).buque_suministrado.ToString()
            Me.txtNidBuque.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidbuquesuministro
            ' Numeric fields are converted to text before assignment; the numeric editors convert
            ' the text back.
            Me.txtCantidad.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).cantidad.ToString()

            Me.txtCapacidad.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).capacidad_de_tanques.ToString()
            Me.cmbCombustible.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidtipocombustible.ToString()
            Me.cmbSuministro.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidtiposuministro.ToString()
            Me.txtDescMerc.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).descripcion

            ' Only the supplying vessel name is restored, and only when the selected supply id
            ' equals 2; saving keys on the displayed text rather than this id.
            If Me.cmbSuministro.Value = 2 Then
                Me.txtBuqueSuministra.Text = gobjEJBDocumento.documentoAduanaMultiple(0).nombre_de_buque
            End If
            ' Vehicles and attachments are handed to their user controls, which own the display
            ' and later supply the counts and values read when saving.
            Me.UcVehiculos1.AgregarVehiculos(gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos)
            ''archivos
            Me.UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up scheduled voyages for the vessel id in txtNidBuque, limited to the user's shipping
    ''' line, and copies voyage, berth name and berth id from the first match. The Collection is
    ''' 1-based, so items 1, 10 and 11 are those fields. A Nothing result changes nothing and shows
    ''' no message; an empty result shows a message.
    ''' </summary>
    Private Sub buscarViajesPorBuque()
        Dim coleccion As New Collection
        coleccion = busquedaEnCatalogo("BUQUESPROGRAMADOSPORID", "WS", Me.txtNidBuque.Text, PAR_DatosUsuario.sip_naviera, "CATALOGOS", "B", "", Nothing, True, Nothing)
        If Not coleccion Is Nothing Then
            If coleccion.Count > 0 Then
                Me.txtViaje.Text = coleccion(1)
                Me.txtMuelle.Text = coleccion(10)
                Me.txtNidMuelle.Text = coleccion(11)
            Else
                MsgBox("No existen viajes programados para este buque y pertenecientes a la naviera")
            End If
        End If


    End Sub
#End Region

    ''' <summary>
    ''' Catalogs are bound first; the document type is then set so generacionDeDocumento stamps new
    ''' documents correctly.
    ''' </summary>
    Private Sub documentoAduanaMultSuministro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EnlazarControles()
        gTipoDocumento = mdlGenerales.enumTipoDocumento.Suministro_Combustible
    End Sub

    ''' <summary>
    ''' Selecting all on focus lets a typed value replace the current quantity instead of appending
    ''' to it.
    ''' </summary>
    Private Sub txtCantidad_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.txtCantidad.SelectAll()
    End Sub

    ''' <summary>
    ''' Same select-all behaviour for the tank capacity field.
    ''' </summary>
    Private Sub txtCapacidad_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.txtCapacidad.SelectAll()
    End Sub

End Class
