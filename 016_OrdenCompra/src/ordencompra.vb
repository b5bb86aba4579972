' Drives a supplier purchase-order window over one shared document object, gobjEJBDocumento, which
' it creates, fetches, updates, signs, rejects and mails through the WSEDIV2ControlEJB web
' service. Init sets the state, role and parent, loads or shows the document, and then works out
' which controls and toolbar buttons are enabled. Guardar creates the document through
' CrearDocumento or updates it through actualizacionDeDocumento. Aprobar downloads the attached
' PDF, runs the signing dialog, renames the signed output and moves it into ANEXOS, then updates
' the document and advances the flow. Most steps end by calling habilitarDeshabilitarCaptura and
' habilitaBotonesPorEstado again, because every state change has to be reflected in what the user
' may edit.
Option Compare Text

Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales

''' <summary>
''' Supplier purchase-order form. It implements IPantallaDeDocumento so the shared document framework can call its
''' capture, validation, update, binding and fetch members.
''' </summary>
Public Class ordencompra
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento
    ''' <summary>
    ''' Document handle passed to mostrarContenidoDeArchivo whenever a file is shown from this form.
    ''' </summary>
    Public docto As WSEDIV2ControlEJB.ClsDocumento
    ''' <summary>
    ''' Opener of the form, kept so FormClosed can call back into it. Init also copies it into the
    ''' shared gobjParent.
    ''' </summary>
    Dim pobjParent As Object
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Fills fixed signing metadata, runs the signature dialog on a fixed local PDF with the left
    ''' signing side, and shows the path the dialog reports. No Handles clause wires it to a button.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim x = New iTextSharpSign.Extras

        x.Author = "Laura"
        x.Contact = "laura@operadora.example"
        x.Creator = "Operadora Ejemplo"
        x.Keywords = "aviso de algo"
        x.Location = "Puerto de Veracruz"
        x.Producer = "Operadora Ejemplo SA de CV"
        x.Reason = "Atraques"
        x.Subject = "docto valmelix"
        x.Title = "documento de permiso de no se que"

        ' Argument order matches Aprobar: source PDF path, signing side ("izq"/"der"), the flag
        ' that marks the document as waiting for the client's signature, the metadata, and the
        ' document.
        Dim f As New firmaGenerarFirma("c:\acta.pdf", "izq", True, x, gobjEJBDocumento)
        f.ShowDialog()

        MsgBox(f.PathPDFFirmado)


    End Sub


#End Region
    ''' <summary>
    ''' Entry point the framework calls after building the form. The order matters: messages and
    ''' root folder are set first, then state, role and parent, then the document is loaded. Only
    ''' after that is edit access computed and the optional initial action run. An initial action
    ''' therefore runs against a fully loaded and permissioned form.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = Nothing)

        ' A message-control instance is created and then replaced by what ActualizaControlMensajes
        ' returns. Later role checks compare against its RespuestaCorrecta, and the cipher keys
        ' come from it as well.
        Mod_valmelix.PAR_ControlMensajes = New clControlMensajes
        Mod_valmelix.PAR_ControlMensajes = Mod_valmelix.PAR_ControlMensajes.ActualizaControlMensajes()
        ' Root folder for this run. The other paths in this form are built from
        ' Application.StartupPath in the same way, with the ANEXOS and catalogos subfolders
        ' appended to it.
        Mod_valmelix.PAR_DIRECTORIOROOT = Application.StartupPath

        ' inicializacion de propiedades
        Try
            ' Clears every control before any field is filled, so values from an earlier document
            ' never survive into the new one.
            mdlGenerales.limpiarControles(Me)
            gEstadoDocumentoActual = penumEstadoDoc
            gobjParent = pParent
            pobjParent = pParent
            Me.pTipoRolDocumento = pTipoRolDocumento
            gTipoDocumento = pTipoDocumento


            ' In reception state the form only goes read-only and nothing is fetched. The role and
            ' button logic further down still runs.
            If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.Recepcion Then
                'Coloca el control de mensajes en modo lectura

                mdlGenerales.habilitaDeshabilitaControles(Me, False)

            ElseIf pObjDocumento = 0 Then
                ' An id of 0 takes the fetch-and-display path, which also calls mostrarDatos to
                ' fill the header block. Any other id is only fetched.
                obtenerDocumento(pObjDocumento)
                mostrarDatos()

            Else
                obtenerDocumento(pObjDocumento)

            End If
            ' Edit access has to be computed after the document is loaded, because it depends on
            ' the loaded owner company and user.
            habilitarDeshabilitarCaptura()

            Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            ' The caller can ask for an action to run as soon as the form opens. When the
            ' parameter is left out it is Nothing, which is the enum's zero value.
            Select Case penumAccionInicialDeDocumento

                Case mdlGenerales.enumAccionesDeDocumento.AccionAprobar
                    Aprobar()
                Case mdlGenerales.enumAccionesDeDocumento.AccionAutoasignar
                    Me.Autoasignar("", "")
                Case mdlGenerales.enumAccionesDeDocumento.AccionCopiar
                    Me.Copiar()
                Case mdlGenerales.enumAccionesDeDocumento.AccionGuardar
                    Me.Guardar()
                Case mdlGenerales.enumAccionesDeDocumento.AccionImprimir
                    Me.imprimirDocumento()
                Case mdlGenerales.enumAccionesDeDocumento.AccionIncidencias
                    mdlGenerales.mostrarIncidencias(gobjEJBDocumento)
                Case mdlGenerales.enumAccionesDeDocumento.AccionNuevo
                    Me.Nuevo()
                Case mdlGenerales.enumAccionesDeDocumento.AccionRechazar
                    Rechazar()
                Case mdlGenerales.enumAccionesDeDocumento.AccionRecibir
                End Select

            ' A closed document is locked after the initial action has run, leaving only the close
            ' button usable.
            If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.Cerrado Then
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
                Me.BarraSuperior1.tlbarBtnCerrar.Enabled = True
            End If

        Catch ex As Exception
            ' The message includes the document code. If the failure happened before a document
            ' was loaded, building this text can itself throw.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" + gobjEJBDocumento.codigo_de_documento)

        End Try

    End Sub
    ''' <summary>
    ''' Copies header data from the loaded document into the form. It also writes the form caption
    ''' into the document's descripcion and asunto, so those two fields change on the object even
    ''' though nothing is saved here.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim x As Integer = 0
        Dim i As Integer = 0

        Try
            ' When False, the caller's code, date and state fields are left untouched and only the
            ' rest of the display is refreshed.
            If blnInicializaBloqueEncabezado Then
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
                txtEstado.Text = gobjEJBDocumento.estado_documento
            End If

            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text

            ' Issuer name is first name, paternal and maternal surnames joined by single spaces.
            Me.txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Paterno + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            ' Each inner Try swallows its own error, so a missing file list or customs entry does
            ' not stop the rest of the display.
            Try
                x = gobjEJBDocumento.relacion_Archivos.Length

                For i = 0 To x - 1
                Next

            Catch ex As Exception

            End Try
            Try
                ' Reads only the first customs entry of the document. A missing array makes the
                ' index throw, and that is caught right below.
                If Not gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas Is Nothing Then
                    x = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length

                    i = 0
                    For i = 0 To x - 1
                    Next
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
            MsgBox("Problemas al mostrar la información del documento: " + ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Recomputes edit access from the current state, the user's role and whether the current user
    ''' owns the document. It always starts by disabling everything and then re-enables only what
    ''' the state allows. Elaboracion appears in both branches: when the role check fails there, the
    ''' ElseIf branch takes over and leaves the form read-only.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura()
        mdlGenerales.habilitaDeshabilitaControles(Me, False)

        ' The role test passes only when tieneElRolUsuario returns exactly the RespuestaCorrecta
        ' value of the message control.
        If (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Elaboracion) And tieneElRolUsuario(pTipoRolDocumento).Equals(Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta) Then 'se esta creando el documento o tiene asignado un perfil de documento
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then
                mdlGenerales.habilitaDeshabilitaControles(Me, True)
                Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            Else

                ' In elaboration, editing is only allowed when both the company and the user of
                ' the document match the logged-in user. Anyone else gets a review-only form with
                ' approve, reject, incidents and close.
                If gobjEJBDocumento.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa And gobjEJBDocumento.nidusuario.Equals(PAR_ValidaUsuario.nidusuario) Then
                    mdlGenerales.habilitaDeshabilitaControles(Me, True)
                    Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                Else
                    mdlGenerales.habilitaDeshabilitaControles(Me, False)
                    Me.BarraSuperior1.tlbarBtnAprobar.Enabled = True
                    Me.BarraSuperior1.tlbarBtnRechazar.Enabled = True
                    Me.BarraSuperior1.tlbarBtnIncidencias.Enabled = True
                    Me.BarraSuperior1.tlbarBtnCerrar.Enabled = True
                    ' Observations are left enabled but read-only, so a reviewer can select and
                    ' scroll the text without changing it.
                    Me.txtobservaciones.Enabled = True
                    Me.txtobservaciones.ReadOnly = True
                End If

            End If

        ElseIf (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Rechazado Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PruebasCliente Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Aprobado Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.RechazadoCliente Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Elaboracion Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Cerrado Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.RecepcServicios) Then
            mdlGenerales.habilitaDeshabilitaControles(Me, False)
            Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            Me.txtobservaciones.Enabled = True
            Me.txtobservaciones.ReadOnly = True

        End If
        ' Whatever branch ran, the code, issuer, state and creation date stay locked. The file
        ' browse button and the path box stay enabled.
        Me.txtCodigo.Enabled = False
        Me.txtEmisor.Enabled = False
        Me.txtEstado.Enabled = False
        Me.dtpFechaDeCreacion.Enabled = False
        Me.btnBuscarViaje.Enabled = True
        Me.txtpath.Enabled = True
    End Sub

    Private Sub IPantallaDeDocumento_habilitarDeshabilitarCaptura() Implements MdlGeneralesEX.IPantallaDeDocumento.habilitarDeshabilitarCaptura
        Me.habilitarDeshabilitarCaptura()
    End Sub
    ''' <summary>
    ''' Starts a blank order when the user's company has create permission for purchase orders. On
    ''' refusal the current document is left as it was, and only a message is shown.
    ''' </summary>
    Public Sub Nuevo()

        Dim blnEsPosibleCrearDocumento As Boolean = True

        If mdlGenerales.validaPermisoDeCreacion(enumTipoDocumento.Orden_De_compra) Then 'Validacion de permiso a nivel groso
            ' A fresh document object replaces the current one only once the permission check passes.
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento

            ' The new document is stamped with the user's company before anything else. Only the
            ' company is set here; the user id is filled in later by CrearDocumento.
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa 'Dados estos valores solo necesitamos que usen la forma
            habilitaDeshabilitaControles(Me, True)
            Me.gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar

            ' Clearing comes after enabling, so the placeholder texts written next are not wiped
            ' out.
            limpiarControles(Me)
            Me.txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            Me.txtEstado.Text = "Nuevo"
            Me.txtCodigo.Text = "En Elaboración"

            ' The left and right navigation buttons are hidden, since a document that has not been
            ' saved has nothing to step through.
            Me.BarraSuperior1.tlbarBtnIzq.Visible = False
            Me.BarraSuperior1.tlbarBtnDer.Visible = False

            habilitarDeshabilitarCaptura()
            Me.habilitaBotonesPorEstado(Me.gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            blnEsPosibleCrearDocumento = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de OPE")
            blnEsPosibleCrearDocumento = False
        End If

        ' Runs whether or not creation was allowed, so the supplier catalog is reloaded either
        ' way.
        EnlazarControles()
    End Sub
    ''' <summary>
    ''' Approval by signing. Data has to validate, the auto-assignment has to hold, and the attached
    ''' PDF has to download. The signing dialog must then produce its fixed output file. Only after
    ''' that are the file rename and move, the document update and the flow change attempted, in
    ''' that order. A failure at any step stops the later ones and shows its own message.
    ''' </summary>
    Public Sub Aprobar()
        Dim ladoFirma As String
        Dim mensajeErrorValidaDatos As String = ""
        Dim newNombreArchivo = ""
        Dim blnEstadoCompletoEsperaDeFirmaDeCliente As Boolean = False

        Me.Cursor = Cursors.WaitCursor

        ' mensajeErrorValidaDatos is never filled, so the message below always ends with an empty
        ' string.
        If validaDatos() Then

            If validaAutoAsignacion(False) Then
                'movemos el archivo actual a la carpeata de pdfs

                If descargarArchivo() Then

                    Dim x = New iTextSharpSign.Extras

                    x.Author = Mod_valmelix.PAR_ValidaUsuario.NUsuario
                    x.Contact = Mod_valmelix.PAR_ValidaUsuario.usuario
                    x.Creator = "Operadora Ejemplo S.A. de C.V."
                    x.Keywords = gobjEJBDocumento.tipo_de_Documento
                    x.Location = "Puerto de Veracruz"
                    x.Producer = Mod_valmelix.PAR_ValidaUsuario.NEmpresa
                    x.Reason = gobjEJBDocumento.tipo_de_Documento
                    x.Subject = gobjEJBDocumento.tipo_de_Documento
                    x.Title = gobjEJBDocumento.tipo_de_Documento

                    'identificando el comentario del comprador para mandarlo como izq o der

                    Dim path As String = ""

                    ' The signing dialog reads the first attached file from ANEXOS, which is where
                    ' obtenerDocumentoDeWs is expected to have placed it.
                    path = Application.StartupPath + "\ANEXOS\" + gobjEJBDocumento.relacion_Archivos(0).nombre

                    ' Default is the right side with no wait for the client. For example, company
                    ' 1 without permission 17 keeps "der"/False, and company 1 with permission 17
                    ' gives "der"/True. Company 10 with permission 19 gives "izq"/True. Any other
                    ' company keeps the default, because only these three checks can change it.
                    ladoFirma = "der"
                    blnEstadoCompletoEsperaDeFirmaDeCliente = False

                    If Mod_valmelix.PAR_ValidaUsuario.nidempresa = 1 And revisaRol("17") = False Then
                        ladoFirma = "der"
                        blnEstadoCompletoEsperaDeFirmaDeCliente = False
                    End If

                    If Mod_valmelix.PAR_ValidaUsuario.nidempresa = 1 And revisaRol("17") = True Then
                        ladoFirma = "der"
                        blnEstadoCompletoEsperaDeFirmaDeCliente = True
                    End If

                    If Mod_valmelix.PAR_ValidaUsuario.nidempresa = 10 And revisaRol("19") = True Then
                        ladoFirma = "izq"
                        blnEstadoCompletoEsperaDeFirmaDeCliente = True
                    End If


                    Dim f As New firmaGenerarFirma(path, ladoFirma, blnEstadoCompletoEsperaDeFirmaDeCliente, x, gobjEJBDocumento)

                    f.ShowDialog()

                    ' A Nothing path means the dialog closed without a result, and then nothing
                    ' further happens and no message is shown.
                    If Not f.PathPDFFirmado Is Nothing Then

                        ' Success is recognised only by this exact reported name. Any other value
                        ' is treated as a signing failure.
                        If f.PathPDFFirmado.Equals("ApplicationDatapdffirmado.pdf") Then

                            ' The signed file takes on the file name of the path the user chose,
                            ' without the directory part.
                            newNombreArchivo = System.IO.Path.GetFileName(Me.txtpath.Text)

                            If renombrarArchivo(newNombreArchivo) Then

                                If moverArchivo(newNombreArchivo) Then 'agrega la autoasignacion

                                    ' After the move, the path box points at the signed copy in
                                    ' ANEXOS, and that is the file the following update stores.
                                    Me.txtpath.Text = Application.StartupPath + "\ANEXOS\" + newNombreArchivo

                                    If actualizacionDeDocumento() Then

                                    ' The state is set to Approved only after both the document
                                    ' update and the flow change report success.
                                    If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then

                                        gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.Aprobado
                                        Me.txtEstado.Text = "Aprobado"

                                        Me.gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Aprobado
                                        habilitaDeshabilitaControles(Me, False)
                                        Me.habilitarDeshabilitarCaptura()
                                        Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                                        newNombreArchivo = gobjEJBDocumento.relacion_Archivos(0).nombre

                                    Else
                                        MsgBox("Problema con el Cambio de Flujo")
                                    End If
                                    Else
                                        MsgBox("Error el documento no puede ser actualizado")
                                    End If
                                End If
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento")
                        End If
                    End If

                Else
                    MsgBox("Error al descargar el archivo...")
                End If

            Else
                MsgBox("El documento esta siendo operado por otro usuario")

            End If

        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" + mensajeErrorValidaDatos)
        End If

        ' Controls and buttons are recomputed on every exit path, including failures, so the form
        ' always matches gEstadoDocumentoActual.
        habilitarDeshabilitarCaptura()
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns True as soon as any role of the logged-in user has this permission id. The
    ''' comparison is an exact match on the string.
    ''' </summary>
    Function revisaRol(ByVal rol As String) As Boolean
        revisaRol = False
        For Each z As WSEDIV2Control.UsuarioRol In Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol
            If z.nidpermisos.Equals(rol) Then
                revisaRol = True
                Exit For
            End If
        Next
    End Function


    ''' <summary>
    ''' Gives the signed output ApplicationDatapdffirmado.pdf, in the startup folder, the chosen
    ''' name. Any file already in that folder with the target name is deleted first, so the rename
    ''' cannot collide. For example, newNombre "oc.pdf" turns the startup folder's
    ''' ApplicationDatapdffirmado.pdf into oc.pdf. Any IO error returns False.
    ''' </summary>
    Function renombrarArchivo(ByVal newNombre As String) As Boolean
        Dim path = ""
        Dim newNombreArchivo As String = ""
        renombrarArchivo = False

        Try
            path = Application.StartupPath + "\" + "ApplicationDatapdffirmado.pdf"
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\" + newNombre) Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\" + newNombre)
            End If
            My.Computer.FileSystem.RenameFile(path, newNombre)

            renombrarArchivo = True

        Catch ex As Exception
            renombrarArchivo = False

        End Try

    End Function
    ''' <summary>
    ''' Moves a file from the startup folder into its ANEXOS subfolder and overwrites any file there
    ''' with the same name. It returns True only when the source file existed, and stays False
    ''' otherwise.
    ''' </summary>
    Function moverArchivo(ByVal newNombre As String) As Boolean
        Dim path As String = ""
        moverArchivo = False
        Dim oldName As String = ""
        Dim newName As String = ""

        If Not path Is Nothing Then
            'si existe el archivo en archivos (Copiando la archivo)
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\" + newNombre) Then
                oldName = Application.StartupPath + "\" + newNombre
                newName = Application.StartupPath + "\ANEXOS\" + newNombre
                My.Computer.FileSystem.MoveFile(oldName, newName, True)
                moverArchivo = True
            End If
        End If
    End Function
    ''' <summary>
    ''' Downloads the first attached file through obtenerDocumentoDeWs. Both its id and its name
    ''' must be non-blank, otherwise no download is attempted. The result is True only when a
    ''' non-blank local path comes back, which requires at least one entry in relacion_Archivos.
    ''' </summary>
    Private Function descargarArchivo() As Boolean
        Dim anexoAtraqueId As String = ""
        Dim anexoAtraqueNombre As String = ""
        Dim anexoAtraquePath As String = ""

        descargarArchivo = False

        anexoAtraqueId = gobjEJBDocumento.relacion_Archivos(0).nid
        anexoAtraqueNombre = gobjEJBDocumento.relacion_Archivos(0).nombre

        If anexoAtraqueId.Trim.Length > 0 And anexoAtraqueNombre.Trim.Length > 0 Then
            anexoAtraquePath = obtenerDocumentoDeWs(anexoAtraqueId, anexoAtraqueNombre)
        End If

        'Rescata el anexo de acta de proveedor y lo almacena en los archvios de trabajo


        If anexoAtraquePath.Trim.Length > 0 Then
            descargarArchivo = True
        End If
    End Function
    ''' <summary>
    ''' Saves according to state. NuevoAGuardar creates the document, while PendienteDeAprobacion
    ''' and EnEstadoDeActualizacion update it. Any other state saves nothing but still reloads the
    ''' document. Both successful paths leave the document pending approval, because approval needs
    ''' a separate signing step.
    ''' </summary>
    Private Sub Guardar()
        Dim mensaje As String = ""
        Me.Cursor = Cursors.WaitCursor

        If validaDatos() Then
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then 'es nuevo entonces lo crea

                If CrearDocumento() Then
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' A failed creation resets the document's state to 0, but
                    ' gEstadoDocumentoActual stays NuevoAGuardar, so the user can try saving
                    ' again.
                    gobjEJBDocumento.nidestado_documento = 0
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")

                End If

            ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                'este si actualiza el documento

                If actualizacionDeDocumento() Then
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")

                End If
            End If
            ' Reloading by nid makes the form reflect what the service actually stored. A creation
            ' that gave no nid reloads with an empty id.
            obtenerDocumento(gobjEJBDocumento.nid)
            Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("Debe llenar todos los campos " + mensaje)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Public Sub Copiar()

    End Sub
    ''' <summary>
    ''' Printing simply reuses leerArchivo's file display. Because leerArchivo catches its own
    ''' errors, this handler's message only shows for errors thrown outside that Try.
    ''' </summary>
    Public Sub imprimirDocumento()

        Try
            leerArchivo()
        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la OPE para verificar")
        End Try
    End Sub
    ''' <summary>
    ''' The form data is saved before rejecting, and if that save fails nothing is rejected. The
    ''' status text changes only when the state is Rechazado after RechazarDocumento.
    ''' </summary>
    Public Sub Rechazar()

        If actualizacionDeDocumento() Then
            RechazarDocumento()
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Rechazado Then
                habilitarDeshabilitarCaptura()
                Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)


                Me.txtEstado.Text = "Rechazado"
            End If
        Else
            MessageBox.Show("Error el documento no puede ser actualizado")

        End If


        ' Edit access and buttons are recomputed whatever the outcome, including when the update
        ' failed.
        Me.habilitarDeshabilitarCaptura()

        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub
    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click

    End Sub
    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Me.Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click

    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click

    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click

    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        Me.Guardar()
    End Sub
    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        Me.imprimirDocumento()
    End Sub

    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click

    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Me.Rechazar()
    End Sub
    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Me.Nuevo()
    End Sub

    ''' <summary>
    ''' Marks each empty required field (file path, validity date, supplier) on the error provider.
    ''' It returns 1 if any check fails, and otherwise the Integer default of 0.
    ''' </summary>
    Private Function ValidaCampos() As Integer Implements IPantallaDeDocumento.ValidaCampos

        If Me.txtpath.Text = "" Then
            Me.errorProviderForm.SetError(Me.txtpath, "Debe Capturar un Archivo")
            ValidaCampos = 1
        End If

        If Me.txtfecha.Text = "" Then
            Me.errorProviderForm.SetError(Me.txtfecha, "Debe Capturar la fecha")
            ValidaCampos = 1
        End If

        If Me.cmbproveedores.Value Is Nothing Then
            Me.errorProviderForm.SetError(Me.cmbproveedores, "Falta Seleccionar Proveedor")
            ValidaCampos = 1
        End If

    End Function
    ''' <summary>
    ''' Existing error markers are cleared before validation, so only fields that fail now are
    ''' flagged. The result is True only when ValidaCampos returns 0.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim cantidadDeErrores As Integer = 0

        validaDatos = False

        'primero limpian la pantalla de los errores
        mdlGenerales.limpiarMensajeroDeError(Me, Me.errorProviderForm)


        Me.errorProviderForm.Clear()

        cantidadDeErrores = Me.ValidaCampos


        If cantidadDeErrores = 0 Then
            validaDatos = True
        Else
            validaDatos = False
        End If

    End Function
    ''' <summary>
    ''' Sends the form's current values as an update. If nobody is auto-assigned, it assigns the
    ''' current user first. It then rebuilds the acta from the form, with a single-entry supplier
    ''' membership, and calls the service with "U". The file list is reset to one new entry and the
    ''' chosen file is stored. The service's string reply becomes the Boolean result, and an
    ''' exception on the way out returns False.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements MdlGeneralesEX.IPantallaDeDocumento.actualizacionDeDocumento
        Dim membresia() As WSEDIV2ControlEJB.ClsEmpresas
        Dim idMDD As String = ""
        Try
            If gobjEJBDocumento.nidAutoasignadoActual Is Nothing Then
                If Me.Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                    gobjEJBDocumento.nidAutoasignadoActual = PAR_ValidaUsuario.nidusuario
                End If
            End If

            ' Dates are sent as text in the fixed "yyyy-MM-dd HH:mm:ss" format, the same one
            ' CrearDocumento uses.
            gobjEJBDocumento.fechacreacion = Format(Me.dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")

            ' The acta is rebuilt from scratch, so none of its old fields are carried over. Only
            ' the document id, validity date, observations and supplier are sent.
            gobjEJBDocumento.actaprogramacion = New WSEDIV2ControlEJB.ClsActaProgramacion
            gobjEJBDocumento.actaprogramacion.niddocumento = gobjEJBDocumento.nid

            gobjEJBDocumento.actaprogramacion.fechavigencia = Format(Me.txtfecha.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.actaprogramacion.observaciones = txtobservaciones.Text


            Dim objvalidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
            Dim x As String = ""

            Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado

            Try
                objvalidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                objvalidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
                If Not objvalidaUsuario Is Nothing Then
                    Try
                        idMDD = gobjEJBDocumento.nid
                        ' The document id is encrypted with the document cipher key and travels
                        ' with the request.
                        objCifrado.PCifrado = mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, idMDD)

                        ReDim membresia(0)
                        membresia(0) = New WSEDIV2ControlEJB.ClsEmpresas
                        membresia(0).nid = cmbproveedores.Value
                        membresia(0).razon_Social = cmbproveedores.Text
                        gobjEJBDocumento.actaprogramacion.objEmpresas = membresia

                        x = Mod_valmelix.WS_WSEDIV2ControlEJB.actaProgramacionDocumento(gobjEJBDocumento.actaprogramacion, "U", PAR_ClsValidaUsuario, objCifrado)

                        ' The file list is shrunk to one new entry before almacenarArchivo stores
                        ' the file chosen in txtpath.
                        ReDim gobjEJBDocumento.relacion_Archivos(0)
                        gobjEJBDocumento.relacion_Archivos(0) = New WSEDIV2ControlEJB.ClsArchivos

                        almacenarArchivo(txtpath.Text, "N", System.IO.Path.GetFileName(txtpath.Text))
                    Catch ex As Exception
                        ' Inner errors only show a message. Execution goes on to reload the
                        ' document, and the function still returns whatever x holds.
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" + vbNewLine + "Código:clDocumento(2)")
                    End Try
                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" + vbNewLine + "Código:clDocumento(2)")
                End If

            Catch ex As Exception
                MsgBox("Error en conversion de objetos" + vbNewLine + "Código:clDocumento(2)")
            End Try

            ' After any attempt the form is refreshed from the service, so it shows the stored
            ' data and not the local edits.
            habilitarDeshabilitarCaptura()
            obtenerDocumento(gobjEJBDocumento.nid)

            Return x

        Catch ex As Exception
            actualizacionDeDocumento = False
        End Try
    End Function
    Private Function ArchivosActualizaLista() As Boolean
        Dim i As Integer = 0

        Try
            For i = 0 To gobjEJBDocumento.relacion_Archivos.Length - 1
            Next
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Treats a document as existing only when its nid is not empty.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean

        validaExistenciaDeDocumento = True


        If gobjEJBDocumento.nid = "" Then
            validaExistenciaDeDocumento = False
        End If


        'verifica que exista el NID

    End Function
    ''' <summary>
    ''' Creates the order. It fills the type, company, user and creation date, asks for a document
    ''' code, and auto-assigns the current user. A nid then has to be present before anything else
    ''' happens. With one, it inserts the acta with "I", keeps the returned id as the acta nid, and
    ''' stores the chosen file as the only attachment. With no nid, it sets the state to 0 and
    ''' returns False.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        Dim blnActaProgramacion As Boolean = False
        Dim membresia() As WSEDIV2ControlEJB.ClsEmpresas
        Dim mensaje As String = ""
        Dim numerodeerrores As Integer = 0
        Dim i As Integer = 0

        Try
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
            gobjEJBDocumento.fechacreacion = Format(Me.dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")

            ' Whether a document was obtained is decided only by the nid test that follows.
            obtenerCodigoDeDocumento("9")


            Me.Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)


            If gobjEJBDocumento.nid <> "" Then

                gobjEJBDocumento.actaprogramacion = New WSEDIV2ControlEJB.ClsActaProgramacion
                gobjEJBDocumento.actaprogramacion.niddocumento = gobjEJBDocumento.nid

                gobjEJBDocumento.actaprogramacion.fechavigencia = Format(Me.txtfecha.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.actaprogramacion.observaciones = txtobservaciones.Text
                Me.txtEstado.Text = gobjEJBDocumento.estado_documento
                Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento


                Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
                Dim idMDD As String = ""
                Dim x As String = ""

                Dim objvalidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
                objvalidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
                objvalidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa

                idMDD = gobjEJBDocumento.nid.ToString
                objCifrado.PCifrado = mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, idMDD)
                ' The shared credential object is loaded with the current company and user. The
                ' insert below sends that object, not the local objvalidaUsuario.
                Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario

                ReDim membresia(0)
                membresia(0) = New WSEDIV2ControlEJB.ClsEmpresas
                membresia(0).nid = cmbproveedores.Value
                membresia(0).razon_Social = cmbproveedores.Text
                gobjEJBDocumento.actaprogramacion.objEmpresas = membresia
                x = Mod_valmelix.WS_WSEDIV2ControlEJB.actaProgramacionDocumento(gobjEJBDocumento.actaprogramacion, "I", PAR_ClsValidaUsuario, objCifrado)
                gobjEJBDocumento.actaprogramacion.nid = x

                ReDim gobjEJBDocumento.relacion_Archivos(0)
                gobjEJBDocumento.relacion_Archivos(0) = New WSEDIV2ControlEJB.ClsArchivos
                almacenarArchivo(txtpath.Text, "N", System.IO.Path.GetFileName(txtpath.Text))

                blnActaProgramacion = True

            Else
                ' A missing nid sets the current state to 0 while the method returns False.
                gEstadoDocumentoActual = 0
                blnActaProgramacion = False
            End If
            Return blnActaProgramacion

        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Clears the supplier table before reading the XML catalog, so repeated calls do not duplicate
    ''' rows. The binding is then reset and the supplier combo rebound.
    ''' </summary>
    Private Sub EnlazarControles() Implements MdlGeneralesEX.IPantallaDeDocumento.EnlazarControles

        Me.DS_Auxiliar.EMP_PROVEEDORES.Clear()
        Me.DS_Auxiliar.ReadXml(Application.StartupPath + "\catalogos\EMP_PROVEEDORES.xml")
        Me.DSAuxiliarBindingSource.ResetBindings(False)

        Me.DSAuxiliarBindingSource.DataMember = "EMP_PROVEEDORES"

        cmbproveedores.DataBind()

    End Sub

    ''' <summary>
    ''' Loads a document by id from the service and fills every form field from it. The catalog is
    ''' bound first so the supplier combo can take the stored supplier id. The id is encrypted with
    ''' the planning cipher key. Any failure, such as a missing acta or attachment, shows only the
    ''' exception text and leaves the fields filled so far.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer) Implements MdlGeneralesEX.IPantallaDeDocumento.obtenerDocumento
        Dim cliente As New WSEDIV2ControlEJB.ClsValidaUsuario
        Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado()
        Dim objtemp As WSEDIV2ControlEJB.AduanaMultipleDocumento
        Dim estadoDoc As mdlGenerales.enumEstadoDeDocumento

        Try
            Call EnlazarControles()
            objCifrado.PCifrado = mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)


            objtemp = New WSEDIV2ControlEJB.AduanaMultipleDocumento
            Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
            Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
            'obtiene el documento completo

            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, Mod_valmelix.PAR_ClsValidaUsuario, objCifrado)

            Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

            ' The state box shows the state description, not the value held in estadoDoc.
            Me.dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion


            estadoDoc = gobjEJBDocumento.estado_documento
            Me.txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento

            Me.txtfecha.Value = Convert.ToDateTime(gobjEJBDocumento.actaprogramacion.fechavigencia.ToString)

            Me.txtobservaciones.Text = gobjEJBDocumento.actaprogramacion.observaciones.ToString


            Me.txtpath.Text = gobjEJBDocumento.relacion_Archivos(0).descripcion


            Me.txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Paterno + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            ' The stored supplier id becomes an Integer so it matches the combo's bound value.
            ' Only the first supplier of the acta is shown.
            Me.cmbproveedores.Value = CInt(gobjEJBDocumento.actaprogramacion.objEmpresas(0).nid)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub BarraSuperior1_ApiIncidencias_Click() Handles BarraSuperior1.ApiIncidencias_Click

    End Sub

    ''' <summary>
    ''' When the form was opened from a parent, its ejecutarconsulta is called late-bound on close,
    ''' so the opener can react to any changes.
    ''' </summary>
    Private Sub ordencompra_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Me.pobjParent Is Nothing Then
            Me.pobjParent.ejecutarconsulta()
        End If
    End Sub

    ''' <summary>
    ''' Fixes the document type as purchase order when the form loads. Init may set gTipoDocumento
    ''' to a different value earlier or later, depending on the order of calls.
    ''' </summary>
    Private Sub ordencompra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.gTipoDocumento = mdlGenerales.enumTipoDocumento.Orden_De_compra
    End Sub

    Private Sub btnBuscarViaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViaje.Click
        Me.leerArchivo()
    End Sub

    ''' <summary>
    ''' Shows the first attached file in the content viewer with search mode "E". It only does so
    ''' when that attachment has an id; otherwise, and on any error, nothing is shown apart from the
    ''' catch message.
    ''' </summary>
    Sub leerArchivo()

        Try


            If Not gobjEJBDocumento.relacion_Archivos(0).nid Is Nothing Then
                mdlGenerales.mostrarContenidoDeArchivo(Me.ParentForm, Me.docto, txtpath.Text, "Contenido de Archivo", False, "E", gobjEJBDocumento.relacion_Archivos(0).nid)
            End If
        Catch ex As Exception
            MessageBox.Show("Problemas al leer el archivo, verifique el path o aun no se guarda el documento")
        End Try
    End Sub

    ''' <summary>
    ''' For company "1" the file is fetched through the web service with ".pdf" appended to the
    ''' name, and shown in mode "L". Other companies show the typed path in mode "E". An empty path
    ''' falls through to showing ".pdf" locally.
    ''' </summary>
    Private Sub ShowFile()
        Dim path As String = ""
        Dim tipoBusqueda As String = "L"

        If Me.txtpath.Text <> "" Then
            If Mod_valmelix.PAR_ValidaUsuario.nidempresa.Equals("1") Then
                path = mdlGenerales.obtenerDocumentoDeWs(Me.txtpath.Text, Me.txtpath.Text & ".pdf")
            Else
                path = Me.txtpath.Text
                tipoBusqueda = "E"
            End If

            My.Computer.FileSystem.OpenTextFileReader(Me.txtpath.Text)
            mdlGenerales.mostrarContenidoDeArchivo(Me.ParentForm, Me.docto, path, "Contenido de Archivo", False, tipoBusqueda, Me.txtpath.Text)
        Else
            mdlGenerales.mostrarContenidoDeArchivo(Me.ParentForm, Me.docto, Me.txtpath.Text & ".pdf", "Contenido de Archivo", False, "L", "")

        End If
    End Sub


    ''' <summary>
    ''' The picked file only fills the path box. It is uploaded later by Guardar or Aprobar through
    ''' almacenarArchivo.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Me.txtpath.Text = Me.OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Reloads the document and builds a viewer link: the file-viewer base address, then p1 (the
    ''' supplier file id) and p2 (that id encrypted). The result is sent through
    ''' EnviaMailActaProgramacion with the document id, company, code "20" and the encrypted
    ''' document id. Any failure shows one generic message.
    ''' </summary>
    Private Sub envioMailConfirmacion()

        Dim ambiente = PAR_VISORARCHIVOS
        Dim nidArchivoDelProveedor As String
        Dim html As String 'Es conjuanto de paramemtros que le paso a HPL
        Dim urlError As String

        Try
            obtenerDocumento(gobjEJBDocumento.nid)
            nidArchivoDelProveedor = gobjEJBDocumento.relacion_Archivos(0).nid

            Dim pCifrado As New WSEDIV2ControlEJB.ClsCifrado
            pCifrado.PCifrado = Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumentoPlaneacion, "")

            ' A '+' in a query string is decoded as a space, so '+' signs in the encrypted value
            ' are replaced with '-' before they go into the link.
            html = ambiente + "?p1=" + nidArchivoDelProveedor + "&p2=" + Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, nidArchivoDelProveedor).Replace("+", "-")

            urlError = Mod_valmelix.WS_WSEDIV2ControlEJB.EnviaMailActaProgramacion(gobjEJBDocumento.nid, gobjEJBDocumento.nidempresa, "20", html, Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid))

        Catch ex As Exception
            MessageBox.Show("Error al enviar e-mails de confirmacion")
        End Try

    End Sub

    ''' <summary>
    ''' Sends the confirmation e-mail for the document that is currently loaded.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        envioMailConfirmacion()
    End Sub
End Class
