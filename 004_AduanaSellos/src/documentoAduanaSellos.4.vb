' A data-entry form for a customs seal document, built around one shared object, gobjEJBDocumento,
' that carries the header, one customs record with one seal line, its vehicles and its attached
' files. CrearDocumento fills that object from the controls and sends it to the web service with
' operation "I". actualizacionDeDocumento refreshes the existing object and sends it with "U".
' obtenerDocumento reloads the object from the service and repaints the controls. After an update,
' obtenerDocumento runs again, so the screen always ends up showing what the service returns. The
' Load handler must run before creation, because it sets the document type that CrearDocumento
' copies.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Partial Public Class documentoAduanaSellos
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

#Region "variables privadas"
#End Region
#Region "funcionesPrivadas"


    ''' <summary>
    ''' Assumes documentoAduanaMultiple(0) and its aduanaMultipleSellos(0) already exist, created by
    ''' CrearDocumento or loaded by obtenerDocumento, because nothing here allocates them. If they
    ''' are missing, the first access throws, and the outer Catch returns False.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements IPantallaDeDocumento.actualizacionDeDocumento
        Dim i As Integer
        Try
            ' Autoassignment is tried only when nobody is assigned. The current user is recorded
            ' locally only if Autoasignar reports success, so a failed attempt leaves
            ' nidAutoasignadoActual as Nothing and the next save tries again.
            If gobjEJBDocumento.nidAutoasignadoActual Is Nothing Then
                If Me.Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) = True Then
                    gobjEJBDocumento.nidAutoasignadoActual = PAR_ValidaUsuario.nidusuario
                End If
            End If
            ' The pattern gives a 24-hour clock, so a time of 2:05:09 PM is sent as "14:05:09".
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.descripcion = txtComentariosSolicitante.Text

            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

            ' These assignments repeat those just above.
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

            ' Only movement type 2 carries the entry document's id. Every other type sends "0",
            ' and obtenerDocumento applies the same rule when it reads the document back.
            If cmbTipoMovimiento.Value = 2 Then
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = txtNidDocEntrada.Text
            Else
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
            End If
            ' tipomovimiento is written after niddocumentoEntrada, but both come from the same
            ' combo value read at save time.
            gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value

            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).cantidad = txtCantidad.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).especificacion = txtEspecificacion.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidempresa = cmbRecintos.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidviaje = txtViaje.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nombre_buque = txtNombreBuque.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).recinto = cmbRecintos.Text
            ' recinto takes the combo's display text, while nidempresa two lines above takes its
            ' selected value, so both stay in step with the same selection.
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).peso = txtPeso.Value

            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).niddocumento = gobjEJBDocumento.nid

            'Captura de los vehiculos de carga pesada
            Dim NumVehiculos As Integer
            ' ReDim without Preserve throws away the previous vehicle list, so the saved list is
            ' exactly what the vehicles control holds now. With Cuantos = 3 the array gets indices
            ' 0 to 2. With Cuantos = 0 it becomes an empty array and the loop below is skipped.
            ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(UcVehiculos1.Cuantos - 1)
            If UcVehiculos1.Cuantos > 0 Then
                NumVehiculos = 0
                For NumVehiculos = 0 To UcVehiculos1.Cuantos - 1
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos) = New ClsAduanaMultipleVehiculos
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).placa_de_Vehiculo = UcVehiculos1.Placa(NumVehiculos)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).marca_de_Vehiculo = UcVehiculos1.Marca(NumVehiculos)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).modelo_de_Vehiculo = UcVehiculos1.Modelo(NumVehiculos)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).vehiculos_de_cargaPesada = UcVehiculos1.toneladas(NumVehiculos)
                Next
            End If

            'Para validar las credenciales de acceso para la actualización se consultan los valores gEmpresa y gUsuario
            Dim CredencialIngreso As New WSEDIV2ControlEJB.ClsValidaUsuario
            Dim RetornoIngreso As String = ""
            Dim datosCifrados As New ClsCifrado
            Dim resIdentificadorDeDocumento As String = ""
            Try
                'A. Se obtienen las credenciales de acceso y se lanza el proceso de validación del sistema para actualización
                CredencialIngreso.nidempresa = PAR_ValidaUsuario.nidempresa
                CredencialIngreso.nidusuario = PAR_ValidaUsuario.nidusuario
                If CredencialIngreso Is Nothing Then
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & "Código:clDocumento(2)")
                Else
                    'Aqui se obtienen los datos de captura
                    Try
                        resIdentificadorDeDocumento = gobjEJBDocumento.nid
                        ' The document id is encrypted with the CifradoDocumento parameter and
                        ' sent beside the record. obtenerDocumento uses the
                        ' CifradoDocumentoPlaneacion parameter instead.
                        datosCifrados.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, resIdentificadorDeDocumento)
                        ' In the update path, the seal line's parent id is copied from the customs
                        ' record's own nid. In the create path it comes from the service's return
                        ' value instead.
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidaduanamultiple = gobjEJBDocumento.documentoAduanaMultiple(0).nid
                        RetornoIngreso = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "U", CredencialIngreso, datosCifrados)
                        ' Files are stored only when the company in PAR_ClsValidaUsuario matches
                        ' the document's company. That shared object is filled by obtenerDocumento
                        ' or CrearDocumento, so one of them must have run before this comparison
                        ' means anything.
                        If PAR_ClsValidaUsuario.nidempresa.Equals(gobjEJBDocumento.nidempresa) Then

                            If UcArchivos1.Cuantos > 0 Then
                                i = 0
                                For i = 0 To UcArchivos1.Cuantos - 1
                                    ' Each attachment in the files control is passed by its
                                    ' description, which is used for both the first and the third
                                    ' argument.
                                    almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                                Next
                            End If
                        End If

                    Catch ex As Exception
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & "Código:clDocumento(2)")
                    End Try
                End If
            Catch ex As Exception
                MsgBox("Error en conversion de objetos" & vbNewLine & "Código:clDocumento(2)")
            End Try
            ' The document is reloaded from the service, which replaces gobjEJBDocumento and
            ' refreshes every control. Anything typed but not accepted by the service disappears
            ' here.
            habilitarDeshabilitarCaptura()
            obtenerDocumento(gobjEJBDocumento.nid)

            ArchivosActualizaLista()
            ' The string result is converted to Boolean: "True" or a non-zero numeric string gives
            ' True, and "0" gives False. An empty or non-numeric result throws, and the outer
            ' Catch turns that into False.
            Return RetornoIngreso
        Catch ex As Exception
            Return False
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
    ''' Returns False only when nid is empty. VB string equality treats Nothing as equal to "", so
    ''' an unset nid also returns False.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        '/*Función que regresa un valor falso en caso de que el valor se comporte de manera usual*/
        Dim regreso As Boolean = True
        If gobjEJBDocumento.nid = "" Then
            regreso = False
        End If
        Return regreso
    End Function

    ''' <summary>
    ''' Fills the header, asks the base class for a document code and autoassigns the current user.
    ''' It builds and sends the customs record only if gobjEJBDocumento.nid is non-empty after those
    ''' calls; otherwise it clears the current state and returns False.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        Dim j As Integer

        Try

            ' gTipoDocumento is set in the Load handler, so this copy depends on Load having
            ' already run.
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.descripcion = txtComentariosSolicitante.Text
            MyBase.obtenerCodigoDeDocumento("9")
            Me.Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)
            If gobjEJBDocumento.nid <> "" Then
                ' Unlike the update path, creation allocates fresh one-element arrays and new
                ' objects, which gives actualizacionDeDocumento the structure it later relies on.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0)

                gobjEJBDocumento.documentoAduanaMultiple(0) = New ClsAduanaMultiple
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = 9
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0)
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0) = New ClsAduanaMultipleSellos
                If cmbTipoMovimiento.Value = 2 Then
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = txtNidDocEntrada.Text
                Else
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
                End If
                gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).cantidad = txtCantidad.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).especificacion = txtEspecificacion.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidempresa = cmbRecintos.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidviaje = txtViaje.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nombre_buque = txtNombreBuque.Text
                ' Here recinto takes the displayed text while nidempresa takes the selected value.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).recinto = cmbRecintos.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).peso = txtPeso.Value

                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).niddocumento = gobjEJBDocumento.nid

                Dim NumVehiculos As Integer
                ' Same sizing rule as in the update: Cuantos - 1 as the upper bound, with zero
                ' vehicles producing an empty array.
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(UcVehiculos1.Cuantos - 1)
                If UcVehiculos1.Cuantos > 0 Then
                    NumVehiculos = 0
                    For NumVehiculos = 0 To UcVehiculos1.Cuantos - 1
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos) = New ClsAduanaMultipleVehiculos
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).placa_de_Vehiculo = UcVehiculos1.Placa(NumVehiculos)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).marca_de_Vehiculo = UcVehiculos1.Marca(NumVehiculos)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).modelo_de_Vehiculo = UcVehiculos1.Modelo(NumVehiculos)
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(NumVehiculos).vehiculos_de_cargaPesada = UcVehiculos1.toneladas(NumVehiculos)
                    Next
                End If
                ' State and code are shown from the local object before the service call, so they
                ' appear even if the insert later fails.
                txtEstado.Text = gobjEJBDocumento.estado_documento
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

                Dim w_cifrado As New ClsCifrado
                Dim t_cifrado As String = ""

                Dim RetornoIngreso As String = ""
                Dim CredencialIngreso As New WSEDIV2ControlEJB.ClsValidaUsuario
                'Obtener los datos del registro
                CredencialIngreso.nidusuario = PAR_ValidaUsuario.nidusuario
                CredencialIngreso.nidempresa = PAR_ValidaUsuario.nidempresa
                t_cifrado = gobjEJBDocumento.nid.ToString()
                w_cifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, t_cifrado)
                ' The shared PAR_ClsValidaUsuario is filled here and used for the call.
                ' actualizacionDeDocumento later compares companies against this same object.
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                RetornoIngreso = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, w_cifrado)
                ' The service result is treated like a Boolean: a non-zero numeric id passes, "0"
                ' returns False, and a non-numeric string throws into the Catch, which also
                ' returns False.
                If Not CBool(RetornoIngreso) Then Return False
                ' The id returned by the insert becomes the seal line's parent id in memory.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidaduanamultiple = RetornoIngreso

                If UcArchivos1.Cuantos > 0 Then
                    j = 0
                    For j = 0 To UcArchivos1.Cuantos - 1
                        almacenarArchivo(UcArchivos1.Descripcion(j), "N", UcArchivos1.Descripcion(j))
                    Next
                End If
                Return True
            Else
                gEstadoDocumentoActual = enumEstadoDeDocumento.SinEstado
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The RECINTOS table is cleared before reading, because ReadXml adds rows to the existing
    ''' table, and this method runs on every obtenerDocumento call. The catalogue file is read from
    ''' the catalogos folder under the application's startup path. A missing file throws, and inside
    ''' obtenerDocumento that error is shown in a message box.
    ''' </summary>
    Private Sub EnlazarControles() Implements IPantallaDeDocumento.EnlazarControles
        'Obtención de recintos
        DS_Auxiliar.RECINTOS.Clear()
        DS_Auxiliar.ReadXml(Application.StartupPath & "\catalogos\RECINTOS.xml")
        RECINTOSBindingSource.ResetBindings(False)
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.cmbRecintos.DataBind()
    End Sub

    ''' <summary>
    ''' Replaces gobjEJBDocumento entirely with the service's copy, then paints the controls from
    ''' it. Several controls are assigned more than once; the last assignment wins.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim credenciales As New WSEDIV2ControlEJB.ClsValidaUsuario
        Dim cifradoDocumento As New WSEDIV2ControlEJB.ClsCifrado
        'Cargar combos

        Try
            EnlazarControles()
            cifradoDocumento.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)
            'Logica del formulario para obtener un documento en el WS
            Dim adp As New WSEDIV2ControlEJB.AduanaMultipleDocumento
            'Credenciales del usuario
            PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
            Me.gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, cifradoDocumento)

            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            Dim GEstadoActual As enumEstadoDeDocumento = CType(gobjEJBDocumento.estado_documento, enumEstadoDeDocumento)
            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento

            ' The issuer is shown as name, first surname and second surname joined by single
            ' spaces.
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            ' This value is overwritten at the next two assignments to the same box, so the box
            ' ends up showing referenciaAduana, not referencia.
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana

            cmbRecintos.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidempresa

            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor
            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios

            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            dtpFechaDeFin.Value = gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion

            cmbTipoMovimiento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento

            ' Only type 2 fills both entry-document boxes. For other types only the code box is
            ' cleared, so txtNidDocEntrada keeps its earlier text, which the save paths then
            ' ignore and replace with "0".
            If gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = 2 Then
                txtNidDocEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada
                txtCodigoDocumentoEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada
            Else
                txtCodigoDocumentoEntrada.Text = ""
            End If
            txtCantidad.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).cantidad
            txtEspecificacion.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).especificacion

            txtNombreBuque.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nombre_buque
            txtViaje.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidviaje
            txtPeso.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).peso

            ' These controls become the source that the save paths read back through Cuantos,
            ' Descripcion, Placa and the other members.
            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)
            UcVehiculos1.AgregarVehiculos(gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos)

            ' txtViaje is set again through Value, after its Text was set a few lines above.
            txtViaje.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidviaje
        Catch ex As Exception
            ' Any failure, including a response without the expected nested records, stops the
            ' painting partway and shows only the exception message.
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

    Private Sub BarraSuperior1_ApiIncidencias_Click() Handles BarraSuperior1.ApiIncidencias_Click

    End Sub
    ''' <summary>
    ''' When the form was opened from a parent, closing it makes the parent re-run its query so that
    ''' its list reflects any changes made here.
    ''' </summary>
    Private Sub documentoAduanaSellos_FormClosed(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If pobjParent IsNot Nothing Then
            pobjParent.ejecutarconsulta()
        End If

    End Sub
    ''' <summary>
    ''' Setting the document type on Load is what lets CrearDocumento stamp the new document as a
    ''' seal document.
    ''' </summary>
    Private Sub documentoAduanaSellos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gTipoDocumento = enumTipoDocumento.Sellos
    End Sub
End Class
