' Drives the capture screen for a multiple-customs fuel supply document. Init either starts an
' empty document or loads a stored one by id, then sets which controls can be edited from the
' document state, the user's role and the user's company, and finally runs an optional starting
' action. Toolbar events route to Nuevo, Guardar, Aprobar, Rechazar and printing. Each of these
' changes the shared fields gEstadoDocumentoActual and gobjEJBDocumento, then calls
' habilitarDeshabilitarCaptura and habilitaBotonesPorEstado so the controls and buttons follow the
' new state. Printing copies the vehicle list and the document fields into a Crystal report that
' opens in a separate viewer form.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.MTGCodigoBarras
Imports MdlGeneralesEX.mdlGenerales
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class documentoAduanaMultSuministro
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento
    '**********************************************************************************
    'NOMBRE DEL FORMULARIO: DOCUMENTOADUANAMULTSUMINISTRO
    'Objetivo:Permitir Capturar todos los datos específicos del documento
    '**********************************************************************************
    Public Sub Init(ByVal penumEstadoDoc As MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As MdlGeneralesEX.mdlGenerales.enumTipoDocumento, ByVal ppTipoRolDocumento As MdlGeneralesEX.mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento = Nothing)
        '**********************************************************************************
        'Nombre:Init
        'Descripción: Inicia el Formulario
        'Parámetros: penumEstadoDoc-Estado del Documento, pTipoDocumento-Tipo de Documento, pObjDocumento-Id. del Objeto Documento
        '**********************************************************************************
        '*********************************************************************************************************
        pTipoRolDocumento = ppTipoRolDocumento
        ' PAR_ControlMensajes is rebuilt before the Try block because the role checks in
        ' habilitarDeshabilitarCaptura compare against its RespuestaCorrecta value.
        PAR_ControlMensajes = New clControlMensajes
        ' The object created on the line above is replaced by whatever ActualizaControlMensajes
        ' returns.
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes
        Try
            'Limpiando Controles
            limpiarControles(Me)
            'Asignar estado del documento
            gEstadoDocumentoActual = penumEstadoDoc
            gTipoDocumento = pTipoDocumento
            objParent = pParent
            gobjParent = pParent
            ' An id of zero means a new document. A fresh, empty ClsDocumento is created and the
            ' state is forced to En_Proceso, which overrides penumEstadoDoc. Any other id loads
            ' the stored document.
            If pObjDocumento = 0 Then
                'Nuevo 
                gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento
                gEstadoDocumentoActual = enumEstadoDeDocumento.En_Proceso
                habilitarDeshabilitarCaptura()
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            Else
                obtenerDocumento(pObjDocumento)
                ' For a stored document every control is disabled first, and
                ' habilitarDeshabilitarCaptura then re-enables the ones that the state and role
                ' allow, so these two calls must stay in this order.
                habilitaDeshabilitaControles(Me, False)
                MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                habilitarDeshabilitarCaptura()
            End If
            ' The starting action runs only after the screen has been set up, so it works on the
            ' document that was just created or loaded. Autoasignar receives two empty strings,
            ' and SinAccion and Solicitar do nothing here.
            Select Case penumAccionInicialDeDocumento
                Case enumAccionesDeDocumento.Aprobar
                    Aprobar()
                Case enumAccionesDeDocumento.Autoasignar
                    Autoasignar("", "")
                Case enumAccionesDeDocumento.Copiar
                    Copiar()
                Case enumAccionesDeDocumento.Grabar
                    Guardar()
                Case enumAccionesDeDocumento.ImprimirDocumento
                    imprimirDocumento()
                Case enumAccionesDeDocumento.Incidencias
                    mostrarIncidencias(gobjEJBDocumento)
                Case enumAccionesDeDocumento.Nuevo
                    Nuevo()
                Case enumAccionesDeDocumento.Rechazar
                    Rechazar()
                Case enumAccionesDeDocumento.SinAccion
                Case enumAccionesDeDocumento.Solicitar
            End Select
        Catch ex As Exception
            ' Any exception from loading the document or from the starting action ends up here.
            ' The message adds codigo_de_documento from the current gobjEJBDocumento.
            MessageBox.Show("´Código(3):" & "Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try
    End Sub
    Protected Sub habilitarDeshabilitarCaptura()
        '**********************************************************************************
        'Nombre:habilitarDeshabilitarCaptura
        'Descripción: Se encarga de Habilitar y Deshabilitar los Controles de Captura
        'Parámetros:
        '**********************************************************************************
        Me.txtComentariosSolicitante.ReadOnly = False
        ' With the line above, these lines clear ReadOnly on the four text fields before the state
        ' branches decide. A state that matches no branch leaves them with ReadOnly cleared.
        Me.txtReferenciaAduana.ReadOnly = False
        Me.txtobservacionessupervisor.ReadOnly = False
        Me.txtDescMerc.ReadOnly = False
        ' Full editing needs a state of En_Creacion or Nuevo plus the role that was passed to
        ' Init. A Nuevo document whose role check fails drops into the read-only branch below
        ' instead.
        If (gEstadoDocumentoActual = enumEstadoDeDocumento.En_Creacion Or gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo) And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            ' Only the company that owns the document gets full editing, and even then the customs
            ' reference and supervisor observation fields stay disabled.
            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                habilitaDeshabilitaControles(Me, True)
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtReferenciaAduana")
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtobservacionessupervisor")
                ' Opened read-only by Init (the new document is nobody's yet), vehicles and files
                ' take edits again once the document is the company's.
                UcVehiculos1.paraEditar()
                UcArchivos1.paraEditar()
            Else
                ' For another company's document the fields stay enabled but read-only, so their
                ' text can be selected and scrolled but not changed.
                Me.txtComentariosSolicitante.Enabled = True
                Me.txtComentariosSolicitante.ReadOnly = True
                Me.txtReferenciaAduana.Enabled = True
                Me.txtReferenciaAduana.ReadOnly = True
                Me.txtobservacionessupervisor.Enabled = True
                Me.txtobservacionessupervisor.ReadOnly = True
                Me.txtDescMerc.Enabled = True
                Me.txtDescMerc.ReadOnly = True
                UcArchivos1.paraVisualizar()
                UcVehiculos1.paraVisualizar()
                '***********************LAS PROPUEDADES DEL UCARCHIVOS
                '     NO HEREDA LAS PROPIEDADES DEL FORM****************
                If tieneElRolUsuario(enumRolesUsuario.Autoridad) Then
                    Me.txtobservacionessupervisor.Enabled = True
                    Me.txtobservacionessupervisor.ReadOnly = False
                End If
                If tieneElRolUsuario(enumRolesUsuario.Solicitante) Then
                    Me.txtReferenciaAduana.Enabled = True
                    Me.txtReferenciaAduana.ReadOnly = False
                End If
            End If
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Solicitado Or gEstadoDocumentoActual = enumEstadoDeDocumento.Descargado Or gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado Or gEstadoDocumentoActual = enumEstadoDeDocumento.Pendiente_de_Pago_Derechos Or gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Or gEstadoDocumentoActual = enumEstadoDeDocumento.Cancelado Then
            Me.UcArchivos1.Enabled = True
            Me.UcArchivos1.paraVisualizar()
            Me.UcVehiculos1.paraVisualizar()
            Me.txtComentariosSolicitante.Enabled = True
            Me.txtComentariosSolicitante.ReadOnly = True
            Me.txtReferenciaAduana.Enabled = True
            Me.txtReferenciaAduana.ReadOnly = True
            Me.txtobservacionessupervisor.Enabled = True
            Me.txtobservacionessupervisor.ReadOnly = True
            Me.txtDescMerc.Enabled = True
            Me.txtDescMerc.ReadOnly = True
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Cancelado And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            Me.UcArchivos1.paraVisualizar()
            Me.UcVehiculos1.paraVisualizar()
            If gTipoDocumento = enumTipoDocumento.ArriboTerminoCargadoSuministroDescargaCombustible Or gTipoDocumento = enumTipoDocumento.ArriboTerminoVacioSuministroTomaCombustible Or gTipoDocumento = enumTipoDocumento.ArriboTerminoVacioSuministroTomaAgua Then
            End If
        End If
        ' Code, issuer, state, creation date and movement type are disabled whichever branch ran.
        Me.txtCodigo.Enabled = False
        Me.txtEmisor.Enabled = False
        Me.txtEstado.Enabled = False
        Me.dtpFechaDeCreacion.Enabled = False
        Me.cmbTipoMovimiento.Enabled = False
    End Sub

    ''' <summary>
    ''' Interface entry point, so that shared code can reach the same capture rules through
    ''' IPantallaDeDocumento.
    ''' </summary>
    Private Sub IPantallaDeDocumento_habilitarDeshabilitarCaptura() Implements IPantallaDeDocumento.habilitarDeshabilitarCaptura
        '**********************************************************************************
        'Nombre:habilitarDeshabilitarCaptura
        'Descripción: Se encarga de Habilitar y Deshabilitar los Controles de Captura
        'Parámetros:
        '**********************************************************************************
        Me.habilitarDeshabilitarCaptura()
    End Sub
    Sub Nuevo() Implements IPantallaDeDocumento.Nuevo
        '**********************************************************************************
        'Nombre:Nuevo
        'Descripción: Se encarga de crear un nuevo documento Inicializando los controles
        'Parámetros: 
        '**********************************************************************************
        Dim vblnResultadoValidacion As Boolean
        vblnResultadoValidacion = True
        ' Only users allowed to create Suministro_Combustible documents get a new document.
        ' Otherwise the current document is kept and only a message is shown, although
        ' EnlazarControles still runs at the end in both cases.
        If validaPermisoDeCreacion(enumTipoDocumento.Suministro_Combustible) Then
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento
            gEstadoDocumentoActual = enumEstadoDeDocumento.En_Creacion
            ' The new document is stamped with the user's company. Because of this, the company
            ' check in habilitarDeshabilitarCaptura passes and the creator gets full editing.
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.tipodocumento = enumTipoDocumento.Suministro_Combustible
            limpiarControles(Me)
            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            Me.cmbTipoMovimiento.Value = 1

            ' The left and right navigation arrows are hidden while the document is unsaved.
            Me.BarraSuperior1.tlbarBtnIzq.Visible = False
            Me.BarraSuperior1.tlbarBtnDer.Visible = False
            ' The recintos catalogue is read from the catalogos folder beside the executable, and
            ' its RECINTOS table is emptied right away, so that table starts with no rows.
            Me.DS_Auxiliar.ReadXml(System.Windows.Forms.Application.StartupPath & "\catalogos\RECINTOS.xml")
            Me.DS_Auxiliar.RECINTOS.Clear()

            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            If PAR_ValidaUsuario.patente.Equals("") Then

            Else


            End If

            ' Start and end dates are both limited to today through 15 days ahead. For example, if
            ' today is day D, both pickers accept D through D+15 inclusive.
            Me.fechaInicio.MinDate = System.DateTime.Today
            Me.fechaFin.MinDate = System.DateTime.Today
            Me.fechaFin.MaxDate = DateAdd(DateInterval.Day, 15, System.DateTime.Today) 'fecha máxima a 15 días
            Me.fechaInicio.MaxDate = DateAdd(DateInterval.Day, 15, System.DateTime.Today) 'fecha máxima a 15 días

            vblnResultadoValidacion = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            vblnResultadoValidacion = False
        End If
        'Enlazar Controles
        EnlazarControles()
    End Sub

    Sub Aprobar() Implements IPantallaDeDocumento.Aprobar
        '**********************************************************************************
        'Nombre:Aprobar
        'Descripción: Se encargar de aprobar el documento bajo ciertas validaciones
        'Parámetros: 
        '**********************************************************************************
        Dim vstrMsgDatosIncompletos As String = ""

        ' Each step runs only if the previous one succeeded. A failure at any step shows its own
        ' message and leaves the state as it was.
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() = True Then
            ' A failed assignment check is reported as another user working on the document.
            If validaAutoAsignacion(False) Then
                ' The update runs before the digital signature and the flow change, so those later
                ' steps act on the saved document.
                If actualizacionDeDocumento() Then
                    If MyBase.firmarDocumentoDigitalmente() Then
                        If MyBase.ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                            ' Only after the flow change succeeds is the state set to Aprobado,
                            ' both on the document object and in gEstadoDocumentoActual. The
                            ' controls are then disabled and evaluated again for the new state.
                            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.Aprobado
                            Me.txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                            habilitaDeshabilitaControles(Me, False)
                            habilitarDeshabilitarCaptura()
                            Me.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Problemas de Actualización")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & vstrMsgDatosIncompletos)
        End If
        ' The cursor is restored and the buttons refreshed on every path, including every failure
        ' message.
        Me.Cursor = Cursors.Default
        MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub
    Private Sub Guardar()
        '**********************************************************************************
        'Nombre:Guardar
        'Descripción: Se encarga de Guardar los cambios en el documento
        'Parámetros: 
        '**********************************************************************************
        Dim vstrMsgDatosIncompletos As String = ""
        Me.Cursor = Cursors.WaitCursor
        'Verificar si se ha creado
        If validaDatos() = True Then
            If gEstadoDocumentoActual = enumEstadoDeDocumento.En_Creacion Then
                'Creacion 
                If generacionDeDocumento() Then
                    ' After a successful creation the state becomes Nuevo, so the next save takes
                    ' the update path.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' A failed creation keeps the state as En_Creacion so the save can be retried.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.En_Creacion
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or gEstadoDocumentoActual = enumEstadoDeDocumento.Por_Corregir Then
                If actualizacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")
                Else
                    MsgBox("Problemas al Actualizar el Documento")
                End If
            End If
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            ' Once the document exists in storage it is reloaded by its nid so the screen shows
            ' what was stored. This also happens when validation passed but the state matched
            ' neither save branch, so nothing was saved.
            If gEstadoDocumentoActual <> enumEstadoDeDocumento.En_Creacion Then
                obtenerDocumento(gobjEJBDocumento.nid)
            End If
        Else
            MsgBox("Debe llenar todos los campos " & vstrMsgDatosIncompletos)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Sub Copiar() Implements IPantallaDeDocumento.Copiar
        '**********************************************************************************
        'Nombre:Copiar
        'Descripción: Se Encarga de copiar los elementos de una autorización a Otra
        'Parámetros:
        '**********************************************************************************
    End Sub
    Sub imprimirDocumento() Implements IPantallaDeDocumento.imprimirDocumento
        '**********************************************************************************
        'Nombre:imprimirDocumento
        'Descripción: Se encarga de Imprimir el documento
        'Parámetros:
        '**********************************************************************************
        Try

            Dim vfrmFormaDeImpresion As New MdlGeneralesEX.FormaDeImpresion
            Dim objReporte As New CrSuministro
            Dim TablaTemp As New DS_Auxiliar 'MdlGeneralesEX.DataSet1
            Dim placa As String
            Dim marca As String
            Dim modelo As String
            Dim serie As String

            objReporte.PrintOptions.PaperSize = PaperSize.PaperLetter
            objReporte.PrintOptions.PaperOrientation = PaperOrientation.Portrait
            ' The vehicle table is cleared and then refilled from the vehicles control, one row
            ' for each index from 0 to Cuantos - 1. With no vehicles the loop does not run and the
            ' report gets an empty list.
            Me.DS_Auxiliar.RelacionVehiculos.Clear()
            For I As Integer = 0 To UcVehiculos1.Cuantos - 1
                placa = UcVehiculos1.Placa(I)
                marca = UcVehiculos1.Marca(I)
                modelo = UcVehiculos1.Modelo(I)
                serie = UcVehiculos1.Serie(I)
                Me.DS_Auxiliar.RelacionVehiculos.AddRelacionVehiculosRow(placa, marca, modelo, serie)
            Next

            DS_Auxiliar.AcceptChanges()
            RelacionVehiculosBindingSource.DataSource = Me.DS_Auxiliar.RelacionVehiculos


            'Se agregó 020623
            PAR_DIRECTORIOROOT = System.Windows.Forms.Application.StartupPath
            ' generarCodigoBarras works on the same dataset after the root directory is set from
            ' the startup path, and the report is bound to the dataset only after that.
            generarCodigoBarras(DS_Auxiliar)


            objReporte.SetDataSource(DS_Auxiliar)


            objReporte.SetParameterValue("RecintoFiscalizado", gobjEJBDocumento.empresa_Solicitante.razon_Social)
            objReporte.SetParameterValue("FechaDeSolicitud", Me.dtpFechaDeCreacion.Value)
            objReporte.SetParameterValue("EmpresaSolicitante", gobjEJBDocumento.empresa_Solicitante.razon_Social)
            ' Quantity, tank capacity, description, voyage, supplied vessel and berth all come
            ' from the first supply entry of the first multiple-customs record. If either list is
            ' empty the indexing throws, and the Catch block turns that into a message.
            objReporte.SetParameterValue("Cantidad", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).cantidad)
            objReporte.SetParameterValue("ExpedienteFirma", firmaReportes())
            objReporte.SetParameterValue("capacidad", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).capacidad_de_tanques)
            objReporte.SetParameterValue("codigoDocumentos", gobjEJBDocumento.codigo_de_documento)
            objReporte.SetParameterValue("tipoCombustible", cmbCombustible.Text)
            objReporte.SetParameterValue("tipoSuministro", cmbSuministro.Text)
            objReporte.SetParameterValue("Descripcion", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).descripcion)
            objReporte.SetParameterValue("fechaInicio", Me.fechaInicio.Value)
            objReporte.SetParameterValue("fechaFin", Me.fechaFin.Value)
            objReporte.SetParameterValue("tramite", cmbTipoMovimiento.Text)
            ' The supplying vessel is printed only for supply type value 2, the same value for
            ' which ValidaCampos requires one. For any other value an empty string is passed.
            If Me.cmbSuministro.Value = 2 Then
                objReporte.SetParameterValue("buqueSuministrador", gobjEJBDocumento.documentoAduanaMultiple(0).nombre_de_buque)
            Else
                objReporte.SetParameterValue("buqueSuministrador", "")
            End If
            objReporte.SetParameterValue("viajeBuqueSuministrado", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nidviaje)
            objReporte.SetParameterValue("nomBuqueSuministrado", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).buque_suministrado)
            objReporte.SetParameterValue("muelleBuqueSuministrado", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSuministro(0).nombre_del_Muelle)
            objReporte.SetParameterValue("comentario1", Me.txtComentariosSolicitante.Text)
            objReporte.SetParameterValue("comentario2", Me.txtReferenciaAduana.Text)
            objReporte.SetParameterValue("comentario3", Me.txtobservacionessupervisor.Text)


            vfrmFormaDeImpresion.CrystalReportViewer1.ReportSource = objReporte
            ' Show opens the viewer without blocking, so this form stays usable while the report
            ' is open.
            vfrmFormaDeImpresion.Show()
        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
        Me.Cursor = Cursors.Default
    End Sub
    Sub Rechazar() Implements IPantallaDeDocumento.Rechazar
        '**********************************************************************************
        'Nombre:Rechazar
        'Descripción: Procedimiento que se encargar de Rechazar un Documento
        'Parámetros:
        '**********************************************************************************
        If validaDatos() = True Then
            If actualizacionDeDocumento() Then
                RechazarDocumento()
                ' The controls and the state text are refreshed only if RechazarDocumento left
                ' gEstadoDocumentoActual at Rechazado. Otherwise only the buttons are refreshed
                ' further down.
                If gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Then
                    habilitarDeshabilitarCaptura()
                    MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                    Me.txtEstado.Text = "Rechazado"
                End If
            Else
                MessageBox.Show("Error el documento no puede ser actualizado")
            End If

        Else
            MessageBox.Show("Error de Validación de datos")
        End If
        ' The buttons are refreshed on every path, including after either error message.
        MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub

    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click
    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click
    End Sub

    ''' <summary>
    ''' Opens the next related document through undocumentoadelante.
    ''' </summary>
    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click
        'Abre el siguiente documento relacionado
        undocumentoadelante()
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
        ' Counterpart of the right-arrow handler, calling undocumentoatraz.
        undocumentoatraz()
    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub

    Private Function ValidaCampos() As Integer Implements IPantallaDeDocumento.ValidaCampos
        '*************************************************************************
        'NOMBRE DE LA FUNCION: validaCampos
        'DESCRIPCION: Validar los campos del documento
        'PARAMETROS: No requiere
        'RETORNA: 1 si hubo un error
        '0 si no hubo error
        '*************************************************************************
        ValidaCampos = 0

        ' Every check runs even after one has failed, so all errors are marked on the form at
        ' once, ending with the attached file paths. The result only records whether any check
        ' failed: 1 if so, 0 if none did.
        If Me.cmbTipoMovimiento.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.cmbTipoMovimiento, "Debe Seleccionar un tramite")
            ValidaCampos = 1
        End If

        If Me.txtViaje.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.txtViaje, "Debe Seleccionar el numero de viaje")
            ValidaCampos = 1
        End If

        If Me.txtMuelle.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.txtMuelle, "Debe Seleccionar un muelle")
            ValidaCampos = 1
        End If

        If Me.txtBuque.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.txtBuque, "Debe Seleccionar un buque")
            ValidaCampos = 1
        End If

        ' Quantity and capacity count as missing only when they are exactly zero.
        If Me.txtCantidad.Value = 0 Then
            Me.errorProviderForm.SetError(Me.txtCantidad, "Debe Capturar una cantidad")
            ValidaCampos = 1
        End If
        If Me.txtCapacidad.Value = 0 Then
            Me.errorProviderForm.SetError(Me.txtCapacidad, "Debe Capturar una capacidad")
            ValidaCampos = 1
        End If
        If Me.cmbCombustible.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.cmbCombustible, "Debe Seleccionar un tipo de combustible")
            ValidaCampos = 1
        End If

        If Me.cmbSuministro.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.cmbSuministro, "Debe Seleccionar un tipo de Suministro")
            ValidaCampos = 1
        End If

        If Me.txtDescMerc.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.txtDescMerc, "Debe Capturar una descripciòn")
            ValidaCampos = 1
        End If

        ' Supply type 2 needs a supplying vessel, and type 1 needs at least one vehicle. Any other
        ' value checks neither.
        If Me.cmbSuministro.Value = 2 Then
            'suministro a otro buque
            If Me.txtBuqueSuministra.Text.Trim.Length = 0 Then
                Me.errorProviderForm.SetError(Me.txtBuqueSuministra, "Debe Seleccionar el buque que suministra")
                ValidaCampos = 1
            End If

        ElseIf Me.cmbSuministro.Value = 1 Then
            'suministro a vehiculos

            If UcVehiculos1.Cuantos = 0 Then
                ' For supply type 1 the error is placed on the vehicles control itself, because it
                ' has no text to check.
                Me.errorProviderForm.SetError(Me.UcVehiculos1, "Debe Capturar un Vehiculo")
                ValidaCampos = 1
            End If

        End If

        'VALIDANDO TODOS LOS ARCHIVOS
        If Not ValidarRutasArchivos(UcArchivos1) Then _
                ValidaCampos = 1

    End Function
End Class
