' This form captures, checks, creates and updates a labeling request document and sends it to a
' web service. All methods share the global gobjEJBDocumento: generacionDeDocumento builds a new
' documentoAduanaMultiple(0) with a single aduanaMultipleEtiquetado(0) and inserts it with "I",
' and obtenerDocumento replaces the global with the server copy and fills the controls.
' actualizacionDeDocumento then overwrites those same two entries and sends them with "U", so one
' of the other two must have run first. Validation runs through validaDatos, which clears earlier
' error marks and calls IPantallaDeDocumento_ValidaCampos. Attached files are queued with
' almacenarArchivo only after the service call.
Imports MdlGeneralesEX.mdlGenerales
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports MdlGeneralesEX


Partial Public Class documentoAduanaMultEtiquetados
    Inherits MdlGeneralesEX.DefaultForm
    Implements IPantallaDeDocumento

#Region "Interfaces"

    ''' <summary>
    ''' No check stops at its first failure. Each one marks its control on errorProviderForm and
    ''' sets error_ to 1, so the user sees every problem at once. The result is 0 only when no check
    ''' failed and 1 otherwise, because error_ starts at Int32's default of 0.
    ''' </summary>
    Private Function IPantallaDeDocumento_ValidaCampos() As Integer Implements IPantallaDeDocumento.ValidaCampos
        Dim rango As TimeSpan

        Dim error_ As Int32
        ' An end date earlier than the start is flagged. The range below then comes out negative,
        ' so the three-day check cannot also fire for the same control.
        If fechaFin.Value < fechaInicio.Value Then
            errorProviderForm.SetError(fechaFin, "Fecha Incorrecta")
            error_ = 1
        End If
        ' The difference is counted with Days, which holds whole days only. A start at 08:00 and
        ' an end three days later at 20:00 gives 3 days 12 hours, so Days is 3 and it passes. An
        ' end at 08:00 four days after the start gives Days = 4 and is rejected.
        rango = fechaFin.Value - fechaInicio.Value

        If rango.Days > 3 Then
            errorProviderForm.SetError(fechaFin, "Solo puede solicitar permisos por máximo 3 días")
            error_ = 1
        End If
        If cmbRecintos.Text.Trim().Length = 0 Then
            errorProviderForm.SetError(cmbRecintos, "Debe Capturar el recinto")
            error_ = 1
        End If
        ' In reject mode, when the document belongs to the logged-in company, Today (midnight) is
        ' compared with the start. A start on any earlier date fails, while a start later today,
        ' such as 10:00, is greater than midnight and passes.
        If accionRechazar = 1 Then
            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa AndAlso Today >= fechaInicio.Value Then
                errorProviderForm.SetError(fechaInicio, "Verifique la fecha del etiquetado")
                error_ = 1

            End If
        End If
        If txtComentariosSolicitante.TextLength = 0 Then
            errorProviderForm.SetError(txtComentariosSolicitante, "Debe Capturar las Descripción del Documento")
            error_ = 1
        End If
        ' A quantity of exactly zero is rejected. This test does not look at the sign, so a
        ' negative value gets through here.
        If txtCantidad.Value = 0 Then
            errorProviderForm.SetError(txtCantidad, "Debe Capturar la Cantidad a Etiquetar")
            error_ = 1
        End If
        If txtDescMerc.TextLength = 0 Then
            errorProviderForm.SetError(txtDescMerc, "Debe Capturar la descripcion de la mercancia a etiquetar")
            error_ = 1
        End If
        If txtNorma.TextLength = 0 Then
            errorProviderForm.SetError(txtNorma, "Debe Capturar la Norma que aplica")
            error_ = 1
        End If
        If txtNormaCampo.TextLength = 0 Then
            errorProviderForm.SetError(txtNormaCampo, "Debe Capturar la Norma que aplica")
            error_ = 1
        End If
    
           ' The seal field is required only when a container was typed. With no container, both
           ' are saved as "NO APLICA", so the seal needs no input.
           If txtContenedor.TextLength <> 0 Then
                If txtSello.TextLength = 0 Then
                    errorProviderForm.SetError(txtSello, "Debe Capturar el contenedor")
                    error_ = 1
                End If

            End If
        
        '------------------------------------------------------------------------
        'Validacion de Archivos
        '------------------------------------------------------------------------
        If gEstadoDocumentoActual = enumEstadoDeDocumento.conEtiquetadoAsignadoAgenteAduanal Or gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then


            If Not ValidarRutasArchivos(UcArchivos1) Then
                error_ = 1
            End If
        End If


        Return error_


    End Function
#End Region

    ''' <summary>
    ''' Earlier error marks are cleared first so icons from a previous attempt do not stay; True
    ''' only when IPantallaDeDocumento_ValidaCampos returns 0.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim resultado As Integer
        validaDatos = False
        resultado = 0
        ' Both helpers clear the marks from a previous attempt before the new run, so only current
        ' failures show.
        limpiarMensajeroDeError(Me, errorProviderForm)
        Me.errorProviderForm.Clear()

        resultado = IPantallaDeDocumento_ValidaCampos()
        If resultado = 0 Then
            validaDatos = True
        Else
            validaDatos = False
        End If


    End Function

    ''' <summary>
    ''' This method writes control values into the existing documentoAduanaMultiple(0) and
    ''' aduanaMultipleEtiquetado(0) and sends them to the service with "U". resultado becomes True
    ''' once the call and the file loop finish without throwing. Whatever the outcome, capture is
    ''' then re-enabled or disabled and the document is reloaded from the server.
    ''' </summary>
    Function actualizacionDeDocumento() As Boolean Implements IPantallaDeDocumento.actualizacionDeDocumento
        '-----------------------------------------------------------
        'Fecha de Creación:17/09/2010
        'Fecha de Modificacion: 28/08/2013
        'Descripción: Actualiza o inserta los datos del documento aduana clase b con sus relaciones de archivos
        '-----------------------------------------------------------

        Dim conts As Integer
        Dim idcliente As String = ""
        Dim secuencia As String = ""
        Dim resultado As Boolean = False

        Try

            '-----------------------------------------------------------
            'Captura de Datos
            '----------------------------------------------------------
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            ' The entry document id is sent as the fixed text "0" on every update, the same value
            ' the insert uses.
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            ' Dates travel as text in a 24-hour "yyyy-MM-dd HH:mm:ss" format, matching what
            ' generacionDeDocumento sends.
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).referencia = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

            ' When the container is blank, container and seal are both stored as "NO APLICA", and
            ' any seal text typed is dropped.
            If txtContenedor.Text.Trim().Length > 0 Then
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).contenedor = txtContenedor.Text.Trim()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).sello = txtSello.Text.Trim()
            Else
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).contenedor = "NO APLICA"
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).sello = "NO APLICA"


            End If

            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).descripcion_mercancia = txtDescMerc.Text.Trim()
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).cantidad = txtCantidad.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).norma = txtNorma.Text.Trim()
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).norma_campo = txtNormaCampo.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).patente = txtPatente.Text.Trim()
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).pedimento = txtPedimento.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).nidagenciaaduanal = cmbRecintos.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).tipo_de_etiquetas = txtTipo.Text.Trim()
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).nidtipounidades = cmbUnidades.Value
            ' When retention is blank, numero_de_pama and retencion are left alone and keep
            ' whatever the loaded document held. When it has text, both fields get the same value.
            If txtRetencion.Text.Trim().Length > 0 Then
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).numero_de_pama = txtRetencion.Text.Trim()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).retencion = txtRetencion.Text.Trim()

            End If

            Dim objValidacion As New WSEDIV2ControlEJB.ClsValidaUsuario
            Dim salida As String = ""

            Dim idEncriptado As WSEDIV2ControlEJB.ClsCifrado
            idEncriptado = New WSEDIV2ControlEJB.ClsCifrado
            Dim consecutivo As String = ""
            Try
                ' The credentials come from crearObjetoValidausuario. If they come back as
                ' Nothing, a message is shown and the service is not called.
                objValidacion = crearObjetoValidausuario()
                If Not objValidacion Is Nothing Then

                    'Modificacion de documento y relaciones de documento
                    Try

                        consecutivo = gobjEJBDocumento.nid
                        ' The document nid is encrypted with the CifradoDocumento key and sent
                        ' with the payload. obtenerDocumento uses a different key,
                        ' CifradoDocumentoPlaneacion, to read the document.
                        idEncriptado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, consecutivo)

                        salida = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "U", objValidacion, idEncriptado)
                        ' Files are queued only when the logged-in company owns the document. Each
                        ' index from 0 to Cuantos()-1 is stored with flag "N", and its description
                        ' serves as both name and description.
                        If Mod_valmelix.PAR_ClsValidaUsuario.nidempresa.Equals(gobjEJBDocumento.nidempresa) Then

                            If UcArchivos1.Cuantos() > 0 Then
                                conts = 0
                                For conts = 0 To UcArchivos1.Cuantos() - 1
                                    almacenarArchivo(UcArchivos1.Descripcion(conts), "N", UcArchivos1.Descripcion(conts))
                                Next
                            End If
                        End If
                        resultado = True

                    Catch ex As Exception
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & "Código:clDocumento(2)")
                    End Try

                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & "Código:clDocumento(2)")
                End If

            Catch ex As Exception
                MsgBox("Error en conversion de objetos" & vbNewLine & "Código:clDocumento(2)")

            End Try

            ' These two calls run even after a failed call or a shown error, so the form always
            ' ends up showing the server's current state. The string nid is passed to
            ' obtenerDocumento, which takes an Integer.
            habilitarDeshabilitarCaptura()
            obtenerDocumento(gobjEJBDocumento.nid)


            Return resultado

        Catch ex As Exception
            ' Any exception not caught inside the steps above returns False without a message.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The ARCHIVOS table is emptied first, so files already listed are not added twice. Every file
    ''' still in UcArchivos1 is then added again with flag "N". Exceptions are swallowed, and the
    ''' function sets no return value, so it yields False.
    ''' </summary>
    Private Function ArchivosActualizaLista() As Boolean
        '------------------------------------------------------------------------
        'Creado: 09-julio-2013
        'Que hace: Limpia la lista de Archivos y vuelve a poner los pendientes del uscArchivos1
        'Parametros:Ninguno
        '------------------------------------------------------------------------
        Dim cuenta As Integer = 0

        Try
            DS_Auxiliar.ARCHIVOS.Clear()
            For cuenta = 0 To UcArchivos1.Cuantos() - 1
                almacenarArchivo(UcArchivos1.Descripcion(cuenta), "N", UcArchivos1.Descripcion(cuenta))
            Next

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' The result is False only when nid is empty, meaning no document has been generated or loaded
    ''' yet.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean



        Dim resultado As Boolean = True

        If gobjEJBDocumento.nid = "" Then
            resultado = False
        End If
        Return resultado

    End Function

    ''' <summary>
    ''' Gets a document code for type "9" and self-assigns it to the current user and company. Only
    ''' when an nid comes back is the document built and inserted; an empty nid sets
    ''' nidestado_documento to 0 and returns False. Exceptions are shown and return False.
    ''' </summary>
    Private Function generacionDeDocumento() As Boolean


        Dim resultado As Boolean = False
        Dim id As String = ""
        Dim lngCantidadDETALLE As Integer = 0
        Dim conts As Integer = 0
        Try
            ' These two calls come before the nid test below, which decides whether a document was
            ' actually produced to build and insert.
            obtenerCodigoDeDocumento("9")
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)

            If gobjEJBDocumento.nid <> "" Then

                'Asignación de datos de Documento Aduana
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0)
                gobjEJBDocumento.documentoAduanaMultiple(0) = New WSEDIV2ControlEJB.ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
                gobjEJBDocumento.documentoAduanaMultiple(0).referencia = txtComentariosSolicitante.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(fechaInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(fechaFin.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
                ' The labeling detail is likewise a single entry, index 0. All the code in this
                ' form reads and writes only that index.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0)
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0) = New WSEDIV2ControlEJB.ClsAduanaMultipleEtiquetado

                If txtContenedor.Text.Trim().Length > 0 Then
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).contenedor = txtContenedor.Text.Trim()
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).sello = txtSello.Text.Trim()
                Else

                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).contenedor = "NO APLICA"
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).sello = "NO APLICA"


                End If

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).descripcion_mercancia = txtDescMerc.Text.Trim()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).cantidad = txtCantidad.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).norma = txtNorma.Text.Trim()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).norma_campo = txtNormaCampo.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).patente = txtPatente.Text.Trim()
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).pedimento = txtPedimento.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).nidagenciaaduanal = cmbRecintos.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).tipo_de_etiquetas = txtTipo.Text.Trim()
                If txtRetencion.Text.Trim().Length > 0 Then
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).numero_de_pama = txtRetencion.Text.Trim()
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).retencion = txtRetencion.Text.Trim()

                End If
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).nidtipounidades = cmbUnidades.Value
                ' The state and code are shown right away, before the insert call, so they are
                ' visible even if the insert then fails.
                txtEstado.Text = gobjEJBDocumento.estado_documento
                txtCodigo.Text = gobjEJBDocumento.nid


                Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
                Dim idEncriptado As String = ""
                Dim salida As String = ""
                Dim objValidacion As New WSEDIV2ControlEJB.ClsValidaUsuario

                objValidacion.nidusuario = PAR_ValidaUsuario.nidusuario
                objValidacion.nidempresa = PAR_ValidaUsuario.nidempresa
                idEncriptado = gobjEJBDocumento.nid.ToString()
                objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, idEncriptado)



                ' The result of the "I" call is converted with CBool. The text "False" returns
                ' False before any file is queued, and text that cannot be converted throws into
                ' the catch below, which shows it and returns False.
                salida = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, objCifrado)
                If Not CBool(salida) Then Return False
                ' The pending files are queued only after a successful insert, so they attach to a
                ' document that exists on the server.
                ArchivosActualizaLista()
            Else
                gobjEJBDocumento.nidestado_documento = 0
            End If

            ' True here means a nid was obtained and the insert did not report False.
            Return gobjEJBDocumento.nid <> ""
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message.ToString(), "ERROR", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' When the form closes, the parent re-runs its query so its list reflects any insert or update
    ''' made here.
    ''' </summary>
    Private Sub documentoAduanaMultEtiquetados_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not objParent Is Nothing Then
            objParent.ejecutarConsulta()
        End If
    End Sub

    ''' <summary>
    ''' Catalogs are bound before the document type is set, so the combo boxes can resolve ids that
    ''' obtenerDocumento assigns later.
    ''' </summary>
    Private Sub documentoAduanaMultEtiquetados_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EnlazarControles()
        gTipoDocumento = enumTipoDoc.solicitudEtiquetado
    End Sub

    ''' <summary>
    ''' Each catalog table is cleared before ReadXml so that binding again does not duplicate rows.
    ''' The XML files are read from the catalogos folder under the startup path. ResetBindings
    ''' followed by DataBind refreshes each combo box with the new rows.
    ''' </summary>
    Private Sub EnlazarControles() Implements IPantallaDeDocumento.EnlazarControles
        DS_Auxiliar.RECINTOS.Clear()
        DS_Auxiliar.ReadXml(Application.StartupPath & "\catalogos\RECINTOS.xml")
        RECINTOSBindingSource.ResetBindings(False)
        Me.cmbRecintos.DataBind()

        DS_Auxiliar.TIPO_UNIDADES.Clear()
        DS_Auxiliar.ReadXml(Application.StartupPath & "\catalogos\TIPO_UNIDADES.xml")
        Me.tipoUnidadesBinding.ResetBindings(False)
        Me.tipoUnidadesBinding.DataMember = "TIPO_UNIDADES"
        Me.cmbUnidades.DataBind()
    End Sub


    ''' <summary>
    ''' The server copy fully replaces gobjEJBDocumento, and its index-0 entries fill the controls.
    ''' Any exception, such as a document with no request or labeling entry, is shown in a message
    ''' box, leaving the controls filled only up to the failing line.
    ''' </summary>
    Sub obtenerDocumento(ByVal nid As Integer) Implements IPantallaDeDocumento.obtenerDocumento

        Dim objValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
        Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado

        Try
            '-------------------------------------------------------------------------
            ' Encriptado del id del Documento para evitar enumeracion excesiva
            '-------------------------------------------------------------------------
            objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)

            Dim oDocAduaMultiple As New WSEDIV2ControlEJB.AduanaMultipleDocumento()
            ' Because the global is replaced here, a later actualizacionDeDocumento writes into
            ' this freshly loaded object.
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, objCifrado)

            '--------------------------------------------------------------------------------------------------
            'Caracteristicas del Documento
            '--------------------------------------------------------------------------------------------------
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            Dim estadoDocumento As enumEstadoDeDocumento = CInt(gobjEJBDocumento.estado_documento)
            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento
            Dim c As String = estadoDocumento.ToString()

            '--------------------------------------------------------------------------------------------------
            'Caracteristicas de la Solicitud
            '--------------------------------------------------------------------------------------------------
            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            '--------------------------------------------------------------
            'Datos de Etiquetado
            '--------------------------------------------------------------
            txtContenedor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).contenedor
            txtDescMerc.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).descripcion_mercancia
            ' The quantity is assigned through Text rather than Value, so the editor parses the
            ' server value as text.
            txtCantidad.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).cantidad
            txtNorma.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).norma
            txtNormaCampo.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).norma_campo
            txtPatente.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).patente
            txtPedimento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).pedimento
            txtRetencion.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).retencion
            txtSello.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).sello
            txtTipo.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).tipo_de_etiquetas
            ' Combo values are ids. They only show a matching item if EnlazarControles has already
            ' loaded RECINTOS and TIPO_UNIDADES.
            cmbRecintos.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).nidagenciaaduanal
            fechaInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            fechaFin.Value = gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion
            cmbUnidades.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).nidtipounidades

            ' The document's existing file relations are added to UcArchivos1. These are the
            ' entries that validation and update later go through.
            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Selecting all on entering edit mode means typing replaces the whole number instead of
    ''' inserting digits into it.
    ''' </summary>
    Private Sub txtCantidad_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCantidad.BeforeEnterEditMode
        txtCantidad.SelectAll()
    End Sub

    Private Sub txtPedimento_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPedimento.BeforeEnterEditMode
        txtPedimento.SelectAll()
    End Sub

    Private Sub grpDetalle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpDetalle.Click

    End Sub

    ''' <summary>
    ''' A mouse click also selects the whole value, giving the same replace-on-type behavior as
    ''' entering edit mode.
    ''' </summary>
    Private Sub txtPedimento_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPedimento.MouseClick
        txtPedimento.SelectAll()
    End Sub

    Private Sub txtCantidad_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCantidad.MouseClick
        txtCantidad.SelectAll()
    End Sub


End Class
