' Drives a document-capture screen for an equipment movement: movement type, destination,
' responsible person, equipment rows, vehicles and files. The toolbar events call Nuevo, Guardar,
' Aprobar, Rechazar and imprimirDocumento, which all share three form-level values: the state
' gEstadoDocumentoActual, the loaded record gobjEJBDocumento and the role pTipoRolDocumento. Each
' saving action first passes validaDatos, which clears old error marks and runs ValidaCampos, then
' persists the record and moves the state forward. After a state change,
' habilitarDeshabilitarCaptura decides which fields are editable and habilitaBotonesPorEstado
' refreshes the toolbar, so both must run after the state field is updated.
Imports Infragistics.Win.UltraWinGrid
Imports MdlGeneralesEX
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win
Imports System.Data.OleDb
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports MdlGeneralesEX.Mod_valmelix
Imports System.Windows.Forms
Imports CrystalDecisions.Shared
Partial Public Class documentoComputo
    Inherits MdlGeneralesEX.DefaultForm
    Implements IPantallaDeDocumento

#Region " Metodos de la Barra de Herramientas "
    ''' <summary>
    ''' Sets editability from state, role and ownership. A new or in-capture document gets full
    ''' capture, except txtReferenciaAduana and txtobservacionessupervisor, when its company is the
    ''' user's and the user holds role pTipoRolDocumento. A document belonging to another company
    ''' stays read-only, apart from the one box a role 5 or role 4 user may fill. The code, emitter,
    ''' state and creation-date fields end up disabled on every path.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura() Implements IPantallaDeDocumento.habilitarDeshabilitarCaptura
        txtDescripcion.ReadOnly = False
        txtReferenciaAduana.ReadOnly = False
        txtobservacionessupervisor.ReadOnly = False
        If (gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or gEstadoDocumentoActual = enumEstadoDeDocumento.EnCapturaPorEmpresa) And mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                mdlGenerales.habilitaDeshabilitaControles(Me, True)
                mdlGenerales.habilitaDeshabilitaControlesPorNombre(Me, False, "txtReferenciaAduana")
                mdlGenerales.habilitaDeshabilitaControlesPorNombre(Me, False, "txtobservacionessupervisor")
                ' Opened read-only by Init (the new document is nobody's yet), vehicles, files and
                ' the equipment grid take edits again once the document is the company's.
                UcVehiculos1.paraEditar()
                UcArchivos1.paraEditar()
                gridRelacionEquipo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True
            Else
                ' Enabled but read-only keeps the text visible and selectable while blocking
                ' edits; the view-only branch below repeats this pattern.
                txtDescripcion.Enabled = True
                txtDescripcion.ReadOnly = True
                txtReferenciaAduana.Enabled = True
                txtReferenciaAduana.ReadOnly = True
                txtobservacionessupervisor.Enabled = True
                txtobservacionessupervisor.ReadOnly = True
                gridRelacionEquipo.Enabled = True
                gridRelacionEquipo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                ' On another company's document, role 5 may write txtobservacionessupervisor and
                ' role 4 may write txtReferenciaAduana. ValidaCampos in turn requires the
                ' supervisor box when pTipoRolDocumento is 5.
                If mdlGenerales.tieneElRolUsuario(5) Then
                    txtobservacionessupervisor.Enabled = True
                    txtobservacionessupervisor.ReadOnly = False
                End If

                If mdlGenerales.tieneElRolUsuario(4) Then
                    txtReferenciaAduana.Enabled = True
                    txtReferenciaAduana.ReadOnly = False
                End If

                UcVehiculos1.paraVisualizar()
                UcArchivos1.paraVisualizar()
                ' Users outside the owning company lose the left and right toolbar buttons.
                BarraSuperior1.tlbarBtnIzq.Enabled = False
                BarraSuperior1.tlbarBtnDer.Enabled = False
            End If
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.FirmadoPorAAA Or gEstadoDocumentoActual = enumEstadoDeDocumento.RechazadoPorAAA Or _
gEstadoDocumentoActual = enumEstadoDeDocumento.FirmadoPorEmpresa Or gEstadoDocumentoActual = enumEstadoDeDocumento.RechazadoPorGerente Or gEstadoDocumentoActual = enumEstadoDeDocumento.EnCapturaPorEmpresa Or _
gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Or gEstadoDocumentoActual = enumEstadoDeDocumento.AprobadoPorGerente Then
            ' Reached by signed, rejected or manager-approved documents. An in-capture document
            ' also lands here when the role check above failed, so files and vehicles are only
            ' viewable.
            UcArchivos1.Enabled = True
            UcArchivos1.paraVisualizar()
            txtDescripcion.Enabled = True
            txtDescripcion.ReadOnly = True
            txtReferenciaAduana.Enabled = True
            txtReferenciaAduana.ReadOnly = True
            txtobservacionessupervisor.Enabled = True
            txtobservacionessupervisor.ReadOnly = True
            gridRelacionEquipo.Enabled = True
            gridRelacionEquipo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            UcVehiculos1.paraVisualizar()
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.AprobadoPorGerente And mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            UcVehiculos1.paraVisualizar()
            UcArchivos1.paraVisualizar()
        End If
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False
        txtCodigoDocumentoEntrada.Enabled = False
        ' The entry-document search is open while the movement type it is filtered by can be
        ' captured; it is the only way to fill the entry document that a "Salida" requires.
        btnBuscarDocumento.Enabled = cmbTipoMovimiento.Enabled
        txtCodigoDocumentoEntrada.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves according to state: Nuevo creates the record, while EnCapturaPorEmpresa or
    ''' RechazadoPorEmpresa updates it. Either success moves the document to EnCapturaPorEmpresa and
    ''' sets gblnHuboCambios. Other states save nothing but still refresh the toolbar and reload. A
    ''' failed creation leaves gEstadoDocumentoActual at Nuevo, so the next save tries creation
    ''' again.
    ''' </summary>
    Private Sub Guardar()
        Dim negocio As String = ""
        Dim blnRecargar As Boolean = True
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Then
                If CrearDocumento() Then
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.EnCapturaPorEmpresa
                    gEstadoDocumentoActual = enumEstadoDeDocumento.EnCapturaPorEmpresa
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' Only the record's state field is reset here; blnRecargar stays True, so the
                    ' reload below still runs with whatever nid the record holds.
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.Ninguno
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf (gEstadoDocumentoActual = enumEstadoDeDocumento.EnCapturaPorEmpresa Or gEstadoDocumentoActual = enumEstadoDeDocumento.RechazadoPorEmpresa) Then
                If actualizacionDeDocumento() Then
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.EnCapturaPorEmpresa
                    gEstadoDocumentoActual = enumEstadoDeDocumento.EnCapturaPorEmpresa
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")

                Else
                    blnRecargar = False
                    MsgBox("Error al actualizar el Documento")
                End If
            End If
            ' Runs after every valid save attempt, then reloads the stored document so the form
            ' shows what was persisted, unless an update failed and the edits must be kept.
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            If blnRecargar Then
                obtenerDocumento(gobjEJBDocumento.nid)
            End If
        Else
            MsgBox("Debe llenar todos los campos " & negocio)
        End If
        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Interface IPantallaDeDocumento"
    ''' <summary>
    ''' Starts a blank document when creation of type DCTBI is allowed. nidempresa is set to the
    ''' user's company before habilitarDeshabilitarCaptura runs, which is what lets its ownership
    ''' check pass and open full capture. Controls are enabled, then cleared, then filled with the
    ''' emitter, state and code placeholders, so the clearing cannot wipe those placeholders.
    ''' </summary>
    Public Sub Nuevo() Implements IPantallaDeDocumento.Nuevo
        Dim bln As Boolean
        ' A fresh document replaces the loaded one only when creation permission is granted.
        bln = True
        If mdlGenerales.validaPermisoDeCreacion(enumTipoDocumento.DCTBI) Then
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            mdlGenerales.habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
            mdlGenerales.limpiarControles(Me)
            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            If Not (PAR_ValidaUsuario.patente.Equals("N/D")) Then
            End If
            'Limitar la fecha de inicio al hoy y fecha fin a 2 meses hacia delante
            fechaInicio.MinDate = Date.Today
            ' DateAdd by months keeps the day when the target month has it and otherwise clamps to
            ' that month's last day, so the window always ends two calendar months out.
            fechaInicio.MaxDate = DateAdd(DateInterval.Month, 2, Date.Today)
            fechaFin.MinDate = Date.Today
            fechaFin.MaxDate = DateAdd(DateInterval.Month, 2, Date.Today)
            'Termina las fecha de inicio y fin
            bln = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API", MsgBoxStyle.OkOnly, )
            bln = False
        End If
        ' EnlazarControles runs even when creation is refused, against whatever document was
        ' already loaded.
        EnlazarControles()

    End Sub

    ''' <summary>
    ''' Signs the document as the company, with each step running only if the previous one
    ''' succeeded: validation, self-assignment check, update, digital signature, then flow change.
    ''' Only when all of them pass does the state become FirmadoPorEmpresa and the form lock. Each
    ''' failure shows its own message and leaves the state fields unchanged, and the toolbar is
    ''' refreshed at the end on every path.
    ''' </summary>
    Public Sub Aprobar() Implements IPantallaDeDocumento.Aprobar
        Dim negocio As String = ""
        Me.Cursor = Cursors.WaitCursor

        If validaDatos() Then
            If validaAutoAsignacion(False) Then
                If actualizacionDeDocumento() Then
                    If MyBase.firmarDocumentoDigitalmente() Then
                        If MyBase.ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.FirmadoPorEmpresa
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.FirmadoPorEmpresa
                            ' Everything is disabled first; habilitarDeshabilitarCaptura then
                            ' turns the viewing controls back on in read-only mode for the new
                            ' state.
                            mdlGenerales.habilitaDeshabilitaControles(Me, False)
                            habilitarDeshabilitarCaptura()
                            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Error en la Actualización Antes del Firmado")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & negocio)
        End If
        Me.Cursor = Cursors.Default
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    Public Sub Copiar() Implements IPantallaDeDocumento.Copiar
    End Sub
    ''' <summary>
    ''' Builds a printout from the vehicle list and the form fields and opens it in a
    ''' FormaDeImpresion viewer.
    ''' </summary>
    Public Sub imprimirDocumento()
        Try

            Dim MODELO As String
            Dim MARCA As String
            Dim SERIE As String
            Dim Toneladas As Integer
            Dim PLACA As String

            Dim crslistadoExpedientesJuridicosASeleccionar As FormaDeImpresion
            Dim crListadoExpedientesJuridicosASeleccionar As New CrComputo
            Dim DS_Auxiliar As New DS_Auxiliar


            ' Clearing first stops repeated prints from piling up vehicle rows; with zero
            ' vehicles, the subreport receives an empty table.
            DS_Auxiliar1.RelacionVehiculos.Clear()

            For x = 0 To UcVehiculos1.Cuantos - 1
                PLACA = UcVehiculos1.Placa(x)
                MARCA = UcVehiculos1.Marca(x)
                MODELO = UcVehiculos1.Modelo(x)
                SERIE = UcVehiculos1.Serie(x)
                Toneladas = UcVehiculos1.toneladas(x)
                DS_Auxiliar1.RelacionVehiculos.AddRelacionVehiculosRow(PLACA, MARCA, MODELO, SERIE, Toneladas)
            Next

            ' AcceptChanges marks the copied rows as unchanged before they are bound and handed to
            ' the report.
            DS_Auxiliar1.AcceptChanges()

            RelacionVehiculosBindingSource.DataSource = DS_Auxiliar1.RelacionVehiculos
            ' PAR_DIRECTORIOROOT is set to the application folder just before generarCodigoBarras
            ' receives the same dataset.
            PAR_DIRECTORIOROOT = System.Windows.Forms.Application.StartupPath
            generarCodigoBarras(DS_Auxiliar1)

            ' Subreport 0 gets only the vehicles table and the main report gets the whole dataset.
            ' The parameters below are read from the on-screen controls, so the printout shows
            ' what the form displays, whether saved or not.
            crListadoExpedientesJuridicosASeleccionar.Subreports(0).SetDataSource(DS_Auxiliar1.Tables("RelacionVehiculos"))
            crListadoExpedientesJuridicosASeleccionar.SetDataSource(DS_Auxiliar1)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("RecintoFiscalizado", gobjEJBDocumento.empresa_Solicitante.razon_Social)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("FechaDeSolicitud", dtpFechaDeCreacion.Value)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("ExpedienteFirma", MyBase.firmaReportes())
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("codigoDocumentos", gobjEJBDocumento.codigo_de_documento)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("fechaInicio", Me.fechaInicio.Value)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("fechaFin", Me.fechaFin.Value)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("destino", Me.cmbRecinto.Text)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("responsable", Me.txtResponsable.Text)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("tramite", Me.cmbTipoMovimiento.Text)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("comentario1", Me.txtDescripcion.Text)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("comentario2", Me.txtReferenciaAduana.Text)
            crListadoExpedientesJuridicosASeleccionar.SetParameterValue("comentario3", Me.txtobservacionessupervisor.Text)

            crslistadoExpedientesJuridicosASeleccionar = New FormaDeImpresion
            crslistadoExpedientesJuridicosASeleccionar.CrystalReportViewer1.ReportSource = crListadoExpedientesJuridicosASeleccionar
            ' Paper size and orientation are set on the report after it is assigned to the viewer
            ' and before the viewer is shown.
            crListadoExpedientesJuridicosASeleccionar.PrintOptions.PaperSize = PaperSize.PaperLetter
            crListadoExpedientesJuridicosASeleccionar.PrintOptions.PaperOrientation = PaperOrientation.Landscape
            crslistadoExpedientesJuridicosASeleccionar.Show()

        Catch ex As Exception
            ' Any failure while building the report shows this one message, and no viewer opens.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")

        End Try
    End Sub
    ''' <summary>
    ''' Rejects the document after validating and persisting the current edits. The screen switches
    ''' to read-only and shows Rechazado only if gEstadoDocumentoActual reads Rechazado once
    ''' RechazarDocumento returns; otherwise only the toolbar is refreshed at the end.
    ''' </summary>
    Public Sub Rechazar() Implements IPantallaDeDocumento.Rechazar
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
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

#End Region

#Region " Eventos de la Barra de Herramientas "

    ''' <summary>
    ''' Each toolbar event forwards to the matching screen action; the Nuevo handler sits outside
    ''' this region but works the same way.
    ''' </summary>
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

#End Region

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub

#Region "Validar Cajas de Texto "
    ''' <summary>
    ''' Returns 1 when any check fails, and otherwise 0, the default value of an unassigned Integer
    ''' function result. The checks do not stop at the first failure, so each offending control gets
    ''' its own error mark in a single pass.
    ''' </summary>
    Private Function ValidaCampos() As Integer Implements IPantallaDeDocumento.ValidaCampos

        If Me.cmbTipoMovimiento.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(Me.cmbTipoMovimiento, "Debe Seleccionar un tramite")
            ValidaCampos = 1
        End If
        If Me.cmbRecinto.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(Me.cmbRecinto, "Debe Seleccionar un recinto de destino")
            ValidaCampos = 1
        End If

        If txtResponsable.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtResponsable, "Debe capturar un responsable")
            ValidaCampos = 1
        End If

        ' The comparison with "Salida" is exact and case-sensitive. The hidden txtNidDocEntrada is
        ' what gets tested, but the error mark goes on the visible txtCodigoDocumentoEntrada.
        If Me.cmbTipoMovimiento.Text.Equals("Salida") Then
            If Me.txtNidDocEntrada.Text.Trim.Length = 0 Then
                errorProviderForm.SetError(Me.txtCodigoDocumentoEntrada, "Debe Seleccionar el documento de entrada")
                ValidaCampos = 1
            End If
        End If

        For i As Integer = 0 To gridRelacionEquipo.Rows.Count - 1
            If gridRelacionEquipo.Rows(i).Cells("MARCA").Value.ToString.Trim.Length = 0 Then
                ' All grid checks share one error mark on the grid, so the last failing check
                ' wins. A row missing both MARCA and SERIE shows only the Serie message, and a
                ' failure in a later row overwrites the message from an earlier row.
                errorProviderForm.SetError(gridRelacionEquipo, "Faltan datos en el campo: Marca")
                ValidaCampos = 1
            End If
            If gridRelacionEquipo.Rows(i).Cells("MODELO").Value.ToString.Trim.Length = 0 Then
                errorProviderForm.SetError(gridRelacionEquipo, "Faltan datos en el campo: Modelo")
                ValidaCampos = 1
            End If
            If gridRelacionEquipo.Rows(i).Cells("SERIE").Value.ToString.Trim.Length = 0 Then
                errorProviderForm.SetError(gridRelacionEquipo, "Faltan datos en el campo: Serie")
                ValidaCampos = 1
            End If
            If gridRelacionEquipo.Rows(i).Cells("USO").Value.ToString.Trim.Length = 0 Then
                errorProviderForm.SetError(gridRelacionEquipo, "Faltan datos en el campo: Uso")
                ValidaCampos = 1
            End If
            If gridRelacionEquipo.Rows(i).Cells("DESCRIPCION").Value.ToString.Trim.Length = 0 Then
                errorProviderForm.SetError(gridRelacionEquipo, "Faltan datos en el campo: Descripcion")
                ValidaCampos = 1
            End If
            ' The supervisor check sits inside the row loop; an empty grid is checked after the
            ' loop.
            If pTipoRolDocumento = 5 Then
                ' With role 5 and an empty supervisor box, the loop stops at the first row, so the
                ' columns of later rows are not checked in that pass.
                If txtobservacionessupervisor.TextLength = 0 Then
                    errorProviderForm.SetError(txtobservacionessupervisor, "Comentarios del Supervisor Obligatorios")
                    txtobservacionessupervisor.Focus()
                    ValidaCampos = 1
                    Exit For
                End If
            End If

            Dim Factura As String = gridRelacionEquipo.Rows(i).Cells("FACTURA").Value.ToString
            Dim observaciones As String = gridRelacionEquipo.Rows(i).Cells("OBSERVACIONES").Value.ToString
        Next
        If pTipoRolDocumento = 5 AndAlso gridRelacionEquipo.Rows.Count = 0 AndAlso txtobservacionessupervisor.TextLength = 0 Then
            errorProviderForm.SetError(txtobservacionessupervisor, "Comentarios del Supervisor Obligatorios")
            txtobservacionessupervisor.Focus()
            ValidaCampos = 1
        End If

    End Function
    ''' <summary>
    ''' Clears the error marks left from the previous attempt before revalidating, then maps a
    ''' ValidaCampos result of 0 to True and any other result to False.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim inti As Integer
        Dim bln As Boolean = False
        Dim intError As Integer = 0
        inti = 0
        mdlGenerales.limpiarMensajeroDeError(Me, Me.errorProviderForm)
        errorProviderForm.Clear()
        intError = ValidaCampos()
        If intError = 0 Then
            bln = True
        Else
            bln = False
        End If
        Return bln
    End Function
#End Region

End Class
