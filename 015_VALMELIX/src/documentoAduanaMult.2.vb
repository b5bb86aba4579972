' Loads one multi-entry customs document into this form and decides what the user may edit. Init
' records the state, type, role and parent, clears the form and, unless the state is Nuevo,
' fetches the document and caches its related parts in form-level fields. It then calls
' mostrarDatos to fill the controls and habilitarDeshabilitarCaptura to set what the user can
' edit. After that it sets the toolbar buttons and may run an initial action. mostrarDatos must
' run before habilitarDeshabilitarCaptura, because the capture rules read the movement type and
' the selected-company grid that mostrarDatos fills.
Option Strict Off
Option Explicit On

Partial Public Class documentoAduanaMult
    Inherits System.Windows.Forms.Form

    Public WithEvents tlbarBtnAutoasignar As Infragistics.Win.Misc.UltraButton
    Public WithEvents tlbarBtnEnviarApi As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' The left and right toolbar buttons move between the documents in the parent's list;
    ''' habilitarDeshabilitarCaptura enables them from gintPosicion and the list length.
    ''' </summary>
    Public WithEvents tlbarBtnDer As Infragistics.Win.Misc.UltraButton
    Public WithEvents tlbarBtnIzq As Infragistics.Win.Misc.UltraButton
    Public WithEvents tlbarBtnCopiarDocumento As Infragistics.Win.Misc.UltraButton

#Region "Propiedades"

    ''' <summary>
    ''' When the state is Nuevo, nothing is loaded and every control is disabled. For any other
    ''' state, a Nothing pObjDocumento leaves the form cleared, but the toolbar setup and the
    ''' initial action still run against whatever gobjDocumento already held.
    ''' </summary>
    Public Overloads Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As clDocumento = Nothing, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = enumAccionesDeDocumento.SinAccion)
        gEstadoDocumentoActual = penumEstadoDoc
        Me.pTipoRolDocumento = pTipoRolDocumento 'Rol
        gTipoDocumento = pTipoDocumento
        gobjParent = pParent
        ' The title is set before the Try, so it stays even when loading fails. The same title is
        ' later copied into the document's descripcion and asunto by mostrarDatos.
        Text = AsignaNombreAForma(pTipoDocumento)

        Try

            ' Clearing the controls and the code list keeps a reused form from showing values left
            ' over from the previous document.
            mdlGenerales.limpiarControles(Me)
            lstCodigos.Clear()

            gEstadoDocumentoActual = penumEstadoDoc
            gobjParent = pParent
            If penumEstadoDoc = enumEstadoDeDocumento.Nuevo Then
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
            Else

                If pObjDocumento IsNot Nothing Then

                    gobjDocumento = pObjDocumento

                    ' consultar runs before obtenerDocumento so the cached parts come from fresh
                    ' data. The signature, files and incidents are kept in form fields for other
                    ' handlers to use.
                    gobjDocumento.consultar()
                    gobjDocumentoAduana = gobjDocumento.obtenerDocumento
                    gobjFirmaExpediente = gobjDocumentoAduana.relacionFirmaExpediente
                    gobjArchivos = gobjDocumentoAduana.relacion_Archivos
                    gobjIncidencias = gobjDocumentoAduana.relacionIncidencias
                    strNidAduanaMultiple = gobjDocumentoAduana.nid
                    mostrarDatos()

                    ' This must follow mostrarDatos: the capture rules test
                    ' cmbTipoMovimiento.Value and gridEmpresasSeleccionada.Rows, which are only
                    ' set once the data is shown.
                    habilitarDeshabilitarCaptura(gEstadoDocumentoActual)

                End If
            End If

            ' This runs for every state, including Nuevo, and after the capture rules, so the
            ' toolbar reflects the state, role and type of the loaded document.
            mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjDocumento)

            'Esto se utiliza para cuando viene desde la bandeja de documentos necesite abrir el archivo o 
            'modificar el estado para imprimirlo
            Select Case penumAccionInicialDeDocumento
                ' The action runs after the form is loaded and configured, so it works on the
                ' shown data. An exception from any action falls into the same Catch and shows the
                ' code 3 message.
                Case enumAccionesDeDocumento.Aprobar
                    Aprobar()
                Case enumAccionesDeDocumento.Autoasignar
                    Autoasignar()
                Case enumAccionesDeDocumento.Copiar
                    Copiar()
                Case enumAccionesDeDocumento.Guardar
                    Guardar()
                Case enumAccionesDeDocumento.Imprimir
                    imprimirDocumento()
                Case enumAccionesDeDocumento.MostrarIncidencias
                    mdlGenerales.mostrarIncidencias(gobjDocumento)
                Case enumAccionesDeDocumento.Nuevo
                    Nuevo()
                Case enumAccionesDeDocumento.Rechazar
                    Rechazar()
                Case enumAccionesDeDocumento.GenerardeEntrada
                    GenerarDeEntrada()
                Case enumAccionesDeDocumento.SinAccion
                    'No hace nada porque no trajo ninguna accion del documento, solo lo muestra.
            End Select
        Catch ex As Exception
            ' The message names the document's codigo only when one was passed; otherwise the name
            ' part is blank.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema " & "documento:" & If(pObjDocumento IsNot Nothing, pObjDocumento.codigo, ""))
        End Try
    End Sub

    ''' <summary>
    ''' Init passes the enum to a String parameter, which Option Strict Off allows, and Select Case
    ''' compares it back to the enum members. Types outside the nine listed return Nothing, which
    ''' gives an empty window title. For example, aduana_traspaleo yields "Documento de Traspaleo".
    ''' </summary>
    Private Function AsignaNombreAForma(ByVal penumAcInitDoc As String) As String
        Dim strNombreDeVentana As String
        Dim strPrefijo As String = "Documento de "

        Try
            Select Case penumAcInitDoc
                Case mdlGenerales.enumTipoDocumento.aduana_avituallamiento
                    strNombreDeVentana = strPrefijo & "Avituallamiento"
                Case mdlGenerales.enumTipoDocumento.aduana_cambioconsignacion
                    strNombreDeVentana = strPrefijo & "Cambio de Consignación"
                Case mdlGenerales.enumTipoDocumento.aduana_embarque
                    strNombreDeVentana = strPrefijo & "Embarque y Desembarque"
                Case mdlGenerales.enumTipoDocumento.aduana_entradaysalidaequipodecomputo
                    strNombreDeVentana = strPrefijo & "Entrada y Salida de Equipo de Computo"
                Case mdlGenerales.enumTipoDocumento.aduana_entradaysalidaherramientas
                    strNombreDeVentana = strPrefijo & "Entrada y Salida de Herramientas"
                Case mdlGenerales.enumTipoDocumento.aduana_etiquetado
                    strNombreDeVentana = strPrefijo & "Etiquetados"
                Case mdlGenerales.enumTipoDocumento.aduana_revisionequipaje
                    strNombreDeVentana = strPrefijo & "Revisión de Equipaje"
                Case mdlGenerales.enumTipoDocumento.aduana_tomademuestras
                    strNombreDeVentana = strPrefijo & "Toma de Muestras"
                Case mdlGenerales.enumTipoDocumento.aduana_traspaleo
                    strNombreDeVentana = strPrefijo & "Traspaleo"
            End Select
        Catch ex As Exception

        End Try

        Return strNombreDeVentana
    End Function

    ''' <summary>
    ''' Every control is first forced to a locked layout, and then one branch reopens what the state
    ''' and role allow. Because of this reset, calling the method again after a state change never
    ''' keeps stale enabled controls.
    ''' </summary>
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)

        mdlGenerales.habilitaDeshabilitaControles(Me, False)
        ' txtDocEntrada is enabled here but hidden; whether it is visible is decided later from
        ' the movement type.
        txtDocEntrada.Enabled = True

        txtDocEntrada.Visible = False
        btnBuscarDocumento.Visible = False
        lblDocEntrada.Visible = False

        cmbTipoMovimiento.Enabled = False
        txtDescripcion.ReadOnly = True
        dtpFechaDeInicio.Enabled = False
        dtpFechaDeFin.Enabled = False
        txtReferencia.Enabled = False
        txtReferenciaAduana.ReadOnly = True
        btnLocalizarArchivo.Enabled = False
        btnBorrarArchivos.Enabled = False
        btnBuscarDocumento.Enabled = False
        txtobservacionessupervisor.ReadOnly = True
        txtDescripcion.Enabled = False
        txtEmpresaDestino.Enabled = False
        grpEmpresas.Enabled = False
        gridEmpresas.Enabled = False
        gridEmpresasSeleccionada.Enabled = False

        btnDerecha.Enabled = False
        btnIzquierda.Enabled = False
        tlbarBtnIzq.Enabled = False
        tlbarBtnDer.Enabled = False

        dtpFechaDeFin.Visible = False
        lblFechadeFin.Visible = False


        ' A document can be edited only when it is NuevoAGuardar or PendienteDeAprobacion and the
        ' user holds the role. For example, PendienteDeAprobacion without the role fails this test
        ' and gets the read-only layout of the next branch.
        If ((penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar Or penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion) And
            mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta)) Then

            ' Or evaluates both sides, so gobjDocumento must be set here. A document with no
            ' company is treated like one from the user's own company.
            If gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa Or gobjDocumento.nidempresa Is Nothing Then

                ' Only the type codes 11, 12 and 16 get an end date and a choosable movement type.
                If gTipoDocumento = 11 Or gTipoDocumento = 12 Or gTipoDocumento = 16 Then
                    lblFechadeFin.Visible = True
                    dtpFechaDeFin.Visible = True
                    dtpFechaDeFin.Enabled = True
                    cmbTipoMovimiento.Enabled = True
                End If

                ' With movement type 2, the entry-document search is shown and enabled. With any
                ' other value it stays hidden, and its search button stays disabled.
                If cmbTipoMovimiento.Value = 2 Then
                    lblDocEntrada.Visible = True
                    txtDocEntrada.Visible = True
                    btnBuscarDocumento.Visible = True
                    txtDocEntrada.Enabled = True
                    btnBuscarDocumento.Enabled = True
                Else
                    lblDocEntrada.Visible = False
                    txtDocEntrada.Visible = False
                    btnBuscarDocumento.Visible = False
                    txtDocEntrada.Enabled = True
                    btnBuscarDocumento.Enabled = False
                End If
                txtDescripcion.Enabled = True
                txtDescripcion.ReadOnly = False
                dtpFechaDeInicio.Enabled = True
                txtReferencia.Enabled = True
                btnLocalizarArchivo.Enabled = True
                btnBorrarArchivos.Enabled = True
                txtDescripcion.Enabled = True
                grpEmpresas.Enabled = True
                gridEmpresas.Enabled = True
                gridEmpresasSeleccionada.Enabled = True
                btnDerecha.Enabled = True
                btnIzquierda.Enabled = True
                gridArchivos.Enabled = True

                ' The move buttons are set from the selected grid. With one or more rows, only
                ' btnIzquierda is active; with none, only btnDerecha is.
                If gridEmpresasSeleccionada.Rows.Count > 0 Then
                    btnIzquierda.Enabled = True
                    btnDerecha.Enabled = False
                Else
                    btnIzquierda.Enabled = False
                    btnDerecha.Enabled = True
                End If


            Else

                ' A document owned by another company stays read-only apart from printing and the
                ' file grid. A supervisor may still write observations, and an agent may still
                ' write the customs reference.
                tlbarBtnImpresion.Enabled = True
                gridArchivos.Enabled = True
                If pTipoRolDocumento = enumRolesUsuario.Supervisor Then

                    txtobservacionessupervisor.Enabled = True
                    txtobservacionessupervisor.ReadOnly = False

                End If

                If pTipoRolDocumento = enumRolesUsuario.Agente Then

                    txtReferenciaAduana.Enabled = True
                    txtReferenciaAduana.ReadOnly = False

                End If
            End If

        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Or penEstadoDeDocto = enumEstadoDeDocumento.Aprobado Or
        penEstadoDeDocto = enumEstadoDeDocumento.SinAutoasignacion Or penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Or
        penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable) Then

            ' Invocado por los metodos de inicializacion Init(...)
            btnLocalizarArchivo.Enabled = False
            ' This is the read-only layout for finished, approved, rejected and pending states,
            ' including PendienteDeAprobacion when the role check above failed. The destination
            ' company is shown here.
            btnBorrarArchivos.Enabled = False

            txtEmpresaDestino.Visible = True
            lblEmpresaDestino.Visible = True

            tlbarBtnImpresion.Enabled = True
            gridArchivos.Enabled = True

            ' For a document created in this session, the destination company is hidden again.
            If gblnFueNuevo Then
                btnLocalizarArchivo.Enabled = False
                btnBorrarArchivos.Enabled = False

                txtEmpresaDestino.Visible = False
                lblEmpresaDestino.Visible = False
            End If

            ' For types 11, 12 and 16 the end date is shown but not editable, and the entry
            ' document appears only for movement type 2.
            If gTipoDocumento = 11 Or gTipoDocumento = 12 Or gTipoDocumento = 16 Then
                lblFechadeFin.Visible = True
                dtpFechaDeFin.Visible = True
                If cmbTipoMovimiento.Value = 2 Then
                    txtDocEntrada.Visible = True
                    btnBuscarDocumento.Visible = True
                    lblDocEntrada.Visible = True
                End If
            End If

        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable And
            mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            ' Invocado por los metodos de inicializacion Init(...)
            btnLocalizarArchivo.Enabled = False
            ' This gives the same read-only layout as the previous branch for
            ' PendienteDeAprobacionNoModificable, when the role check passes.
            btnBorrarArchivos.Enabled = False

            txtEmpresaDestino.Visible = True
            lblEmpresaDestino.Visible = True

            tlbarBtnImpresion.Enabled = True
            gridArchivos.Enabled = True

            If gblnFueNuevo Then
                btnLocalizarArchivo.Enabled = False
                btnBorrarArchivos.Enabled = False

                txtEmpresaDestino.Visible = False
                lblEmpresaDestino.Visible = False
            End If

            If gTipoDocumento = 11 Or gTipoDocumento = 12 Or gTipoDocumento = 16 Then
                lblFechadeFin.Visible = True
                dtpFechaDeFin.Visible = True
                If cmbTipoMovimiento.Value = 2 Then
                    txtDocEntrada.Visible = True
                    btnBuscarDocumento.Visible = True
                    lblDocEntrada.Visible = True
                End If
            End If

        End If

        ' AjustarPantalla runs after the branches and overrides them. For types 11, 12, 13 and 16,
        ' grpEmpresas ends up disabled even in the editable branch.
        AjustarPantalla()

        ' Navigation is only set for saved documents. gobjParent is an Object, so glstDocumentos
        ' is reached through late binding.
        If penEstadoDeDocto <> enumEstadoDeDocumento.Nuevo And
            penEstadoDeDocto <> enumEstadoDeDocumento.NuevoAGuardar Then

            If gobjParent IsNot Nothing AndAlso gobjParent.glstDocumentos IsNot Nothing Then

                ' Example with three documents and gblnesListaInicial False: at position 0 only
                ' the right arrow works, and at position 2 only the left arrow works. With
                ' gblnesListaInicial True, left is off and right is on at any position. A one-item
                ' list disables both arrows.
                If gobjParent.glstDocumentos.Length = 1 Then
                    tlbarBtnIzq.Enabled = False
                    tlbarBtnDer.Enabled = False
                Else
                    tlbarBtnIzq.Enabled = False
                    tlbarBtnDer.Enabled = True
                    If gblnesListaInicial = False Then
                        tlbarBtnIzq.Enabled = True
                        tlbarBtnDer.Enabled = True
                        If gintPosicion = 0 Then
                            tlbarBtnIzq.Enabled = False
                        ElseIf gintPosicion = gobjParent.glstDocumentos.Length - 1 Then
                            tlbarBtnDer.Enabled = False
                        End If
                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' This is called at the end of habilitarDeshabilitarCaptura, so its grpEmpresas setting is the
    ''' one that lasts.
    ''' </summary>
    Private Sub AjustarPantalla()

        If gTipoDocumento = 11 Or gTipoDocumento = 12 Or gTipoDocumento = 16 Or gTipoDocumento = 13 Then
            grpEmpresas.Enabled = False
        Else
            grpEmpresas.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Pass False to refresh only the body fields and leave the code, date, issuer and state header
    ''' as they are.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim vntCantidadRegistros As Integer = 0
        Dim i As Integer = 0

        Try

            If blnInicializaBloqueEncabezado Then

                txtCodigo.Text = gobjDocumento.codigo
                dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
                txtEmisor.Text = gobjDocumento.nombre_usuario
                txtEstado.Text = gobjDocumento.nombre_estadodoc

            End If
            ' The document's descripcion and asunto take the window title set by Init, not any
            ' user text.
            gobjDocumento.descripcion = Text
            gobjDocumento.asunto = Text

            ' Only the first entry of documentoAduanaMultiple is shown; if it is empty or Nothing
            ' the outer handler reports the error and the remaining fields stay as cleared.
            dtpFechaDeFin.Value = gobjDocumentoAduana.documentoAduanaMultiple(0).ffinOperacion
            dtpFechaDeInicio.Value = gobjDocumentoAduana.documentoAduanaMultiple(0).finicioOperacion
            txtDescripcion.Text = gobjDocumentoAduana.documentoAduanaMultiple(0).comentarios
            txtReferencia.Text = gobjDocumentoAduana.documentoAduanaMultiple(0).referencia
            txtReferenciaAduana.Text = gobjDocumentoAduana.documentoAduanaMultiple(0).referenciaAduana
            cmbTipoMovimiento.Value = gobjDocumentoAduana.documentoAduanaMultiple(0).tipomovimiento
            TxtCodigoEntrada.Text = gobjDocumentoAduana.documentoAduanaMultiple(0).niddocumentoEntrada
            txtDocEntrada.Text = gobjDocumentoAduana.documentoAduanaMultiple(0).codigoDocEntrada

            ' This value is replaced at the end of the method by the company name looked up for
            ' the same nid.
            txtEmpresaDestino.Text = 9

            'CARGAR ARCHIVOS
            Try
                ' A Nothing or failing file list is swallowed here, so the companies are still
                ' loaded without files.
                vntCantidadRegistros = gobjDocumentoAduana.relacion_Archivos.Length
                'CARGAR ARCHIVOS
                vArchivoCon = 0
                For i = 0 To vntCantidadRegistros - 1
                    agregarArchivos(gobjDocumentoAduana.relacion_Archivos(i).nid, gobjDocumentoAduana.relacion_Archivos(i).descripcion, gobjDocumentoAduana.relacion_Archivos(i).descripcion, "M")
                Next i
            Catch ex As Exception

            End Try
            ' The binding source is pointed at the catalog table before any companies are added to
            ' the grids.
            EMPMANIOBRISTASBindingSource.DataSource = FPrincipal.DS_CATALOGOS.EMP_MANIOBRISTAS
            Try
                ' A Nothing company list is skipped; other errors while adding companies are
                ' swallowed, so the destination name is still set.
                If gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas IsNot Nothing Then

                    vntCantidadRegistros = gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length
                    'CARGAR EMPRESAS
                    vArchivoCon = 0
                    i = 0
                    For i = 0 To vntCantidadRegistros - 1
                        agregarEmpresas(gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas(i).nidempresa.ToString, gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas(i).nombre, "0")
                    Next i
                End If
            Catch ex As Exception

            End Try
            ' The lookup reads the EMPRESAS catalog and overwrites the numeric text written
            ' earlier.
            txtEmpresaDestino.Text = mdlGenerales.obtenerNombrePorNid("EMPRESAS", 9)


        Catch ex As Exception
            ' An empty or Nothing documentoAduanaMultiple lands here, before the files and
            ' companies are loaded, and ex.Message is added to the message.
            MessageBox.Show("Problema al mostrar los datos del documento, Informe al administrador del sistema: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Close button only delegates to Salir.
    ''' </summary>
    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click

        Salir()

    End Sub

#End Region

End Class
