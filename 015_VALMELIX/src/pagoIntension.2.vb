' Controls which parts of the form can be used, based on a document state. Init clears the form
' and stores its arguments in form-level fields. For an existing document it reloads the document,
' takes the state from it and shows its data. It then applies the capture-field rules and the
' toolbar rules, in that order. Both rule methods switch their controls off first and then switch
' on only what the state allows. A separate routine reads proxy settings from a local XML file,
' gives them to a web service client and reports a version check in message boxes.
Partial Public Class pagoIntension
    Inherits System.Windows.Forms.Form

    Private WithEvents lblBarCode As System.Windows.Forms.Label

#Region "EVENTOS PROCEDIMIENTOS"
    Public Sub Init(ByVal penumEstadoDoc As enumEstadoDeDocumento, ByVal penumTipoServicio As enumTipoServicio _
                , Optional ByVal pobjMercancias As clMercancia() = Nothing, Optional ByVal pObjDocumento As clDocumento = Nothing _
                , Optional ByVal pcolInfo As Collection = Nothing, Optional ByVal pParent As Object = Nothing)

        ' limpiarControles runs before anything is stored or displayed, so mostrarDatos later
        ' fills the form after it.
        Call limpiarControles(Me)
        gEstadoDocumentoActual = penumEstadoDoc
        gTipoServicio = penumTipoServicio
        gobjMercancias = pobjMercancias
        gobjDocumento = pObjDocumento
        gcolInfo = pcolInfo
        gobjParent = pParent

        ' A new document loads nothing: gblnFueNuevo is set and the capture rules run with Nuevo.
        ' Nuevo matches neither branch of habilitarDeshabilitarCaptura, so every capture field
        ' stays disabled except the grid.
        If (penumEstadoDoc = enumEstadoDeDocumento.Nuevo) Then
            Me.gblnFueNuevo = True
            Call habilitarDeshabilitarCaptura(penumEstadoDoc)
        Else
            ' For any other state with no document, nothing is loaded and the capture rules are
            ' not run. Only habilitaBotones applies, using the state passed in.
            If (Not pObjDocumento Is Nothing) Then
                gobjDocumento = pObjDocumento
                gobjDocumento.consultar()
                ' After consultar, the state passed in is replaced by the one stored on the
                ' document, so the document decides the state both rule methods use below.
                gEstadoDocumentoActual = CInt(gobjDocumento.nidestado_proceso)
                gobjIntensionDePago = gobjDocumento.obtenerDocumento
                Call mostrarDatos()
                Call habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            End If
        End If

        ' Toolbar buttons follow the same state as the capture fields above, which is the state
        ' reloaded from the document when one was given. This call must stay after
        ' habilitarDeshabilitarCaptura because it disables the search buttons again and so has the
        ' final say over them.
        Call habilitaBotones(gEstadoDocumentoActual)
    End Sub

    ''' <summary>
    ''' Reads only the first row of the proxy table in configuracionLocal.xml. Any failure is caught
    ''' and shown as a message, such as a missing file, an empty table where colsSelect(0) throws,
    ''' or a non-numeric port. If the failure comes before the proxy is assigned, the web service
    ''' client keeps its previous proxy.
    ''' </summary>
    Private Sub CredencialesProxy()
        Dim dsdatosConfiguracion As New DS_configuracionLocal
        Try
            PAR_DIRECTORIOROOT = Application.StartupPath
            dsdatosConfiguracion.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
            Dim colsSelect() As DataRow
            colsSelect = dsdatosConfiguracion.proxy.Select()

            MsgBox(colsSelect(0)("user").ToString)
            MsgBox(colsSelect(0)("ip").ToString)
            MsgBox(colsSelect(0)("puerto").ToString)

            Dim nc As New System.Net.NetworkCredential
            ' A non-empty dominio selects the three-argument credential; otherwise only user and
            ' pass are used.
            If colsSelect(0)("dominio").ToString.Length > 0 Then
                nc = New System.Net.NetworkCredential(colsSelect(0)("user").ToString, colsSelect(0)("pass").ToString, colsSelect(0)("dominio").ToString)
            Else
                nc = New System.Net.NetworkCredential(colsSelect(0)("user").ToString, colsSelect(0)("pass").ToString)
            End If

            Dim vres As String
            ' puerto is parsed as an Int32, so "8080" gives port 8080, while text such as "80a"
            ' raises a FormatException that the Catch below reports.
            Dim wp As New System.Net.WebProxy(colsSelect(0)("ip").ToString, Convert.ToInt32(colsSelect(0)("puerto").ToString))

            wp.Credentials = nc

            WS_WSEDIV2Control.Proxy = wp
            ' The running application's product version is sent through the proxy just assigned,
            ' and the reply is shown as text.
            vres = WS_WSEDIV2Control.ValidaVersion(Application.ProductVersion)
            MsgBox("si es uno es exitosa la conexión : " & vres)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Everything is switched off first. NuevoAGuardar then re-enables the editable fields, and the
    ''' listed finished or pending states only open the file button in view mode when attachments
    ''' exist.
    ''' </summary>
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As enumEstadoDeDocumento)
        Call habilitaDeshabilitaControles(Me, False)

        cmbTipoDeServicio.Enabled = False
        cmbFormaDePago.Enabled = False
        btnBuscarNaviera.Enabled = False
        lblNombreNaviera.Enabled = False
        txtIdNaviera.Enabled = False

        btnBuscarAduanal.Enabled = False
        lblNombreAgenteAduanal.Enabled = False
        txtIdAgenteAduanal.Enabled = False

        btnBuscarCliente.Enabled = False
        txtRfcCliente.Enabled = False
        txtNombreCliente.Enabled = False

        dtpFechaCalculo.Enabled = False
        dtpFechaVigencia.Enabled = False

        cmbReferenciaBancaria.Enabled = False
        txtNeto.Enabled = False
        txtDescuento.Enabled = False
        txtInteres.Enabled = False
        txtSubtotal.Enabled = False
        txtIva.Enabled = False
        txtTotal.Enabled = False
        txtComentarios.Enabled = False

        ' The grid stays enabled in every state; editing of the Peso column is switched on only
        ' for NuevoAGuardar.
        gridMercancia.DisplayLayout.Bands(0).Columns("Peso").AutoEdit = False
        gridMercancia.Enabled = True

        txtArchivo.Enabled = False
        btnLocalizarArchivo.Enabled = False
        ' Resetting the caption on each call keeps a "Ver Archivo" label from an earlier call from
        ' staying when the state or attachments change.
        btnLocalizarArchivo.Text = "Buscar Archivo"

        If (penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar) Then
            btnBuscarNaviera.Enabled = True
            lblNombreNaviera.Enabled = True
            txtIdNaviera.Enabled = True

            btnBuscarAduanal.Enabled = True
            lblNombreAgenteAduanal.Enabled = True
            txtIdAgenteAduanal.Enabled = True

            btnBuscarCliente.Enabled = True
            txtRfcCliente.Enabled = True
            txtNombreCliente.Enabled = True

            cmbFormaDePago.Enabled = True

            cmbReferenciaBancaria.Enabled = True
            txtComentarios.Enabled = True

            gridMercancia.Enabled = True
            gridMercancia.DisplayLayout.Bands(0).Columns("Peso").AutoEdit = True

            txtArchivo.Enabled = True
            btnLocalizarArchivo.Enabled = True
            btnLocalizarArchivo.Text = "Buscar Archivo"

            If (penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion And _
                gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And _
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And _
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario And _
                Not gobjAnexos Is Nothing) Then
                btnLocalizarArchivo.Text = "Ver Archivo"
            End If
        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or _
                penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Or _
                penEstadoDeDocto = enumEstadoDeDocumento.Aprobado Or _
                penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion Or _
                penEstadoDeDocto = enumEstadoDeDocumento.SinAutoasignacion Or _
                penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Or _
                penEstadoDeDocto = enumEstadoDeDocumento.Rechazado) _
                AndAlso Not gobjAnexos Is Nothing Then
            ' With AndAlso, the state list is checked first and gobjAnexos must also be set.
            ' Aprobado with attachments gives an enabled "Ver Archivo" button; Aprobado without
            ' them leaves it disabled as "Buscar Archivo".
            btnLocalizarArchivo.Text = "Ver Archivo"
            btnLocalizarArchivo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Every toolbar and search button is disabled, Cerrar is enabled for all states, and each
    ''' branch re-enables its own set. A state that matches no branch leaves only Cerrar usable.
    ''' </summary>
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As enumEstadoDeDocumento)
        tlbarBtnNuevo.Enabled = False
        tlbarBtnGrabar.Enabled = False
        tlbarBtnImpresion.Enabled = False
        tlbarBtnAprobar.Enabled = False
        tlbarBtnRechazar.Enabled = False
        tlbarBtnIncidencias.Enabled = False
        tlbarBtnAutoasignar.Enabled = False
        tlbarBtnCalcular.Enabled = False

        btnBuscarAduanal.Enabled = False
        btnBuscarCliente.Enabled = False
        btnAsignarCliente.Enabled = False
        btnBuscarNaviera.Enabled = False

        tlbarBtnCerrar.Enabled = True

        If (penEstadoDeDocto = enumEstadoDeDocumento.Nuevo) Then
            tlbarBtnNuevo.Enabled = True

        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar) Then
            ' Saving and calculating are allowed only in this state, and it is the only state
            ' whose search buttons end up enabled.
            tlbarBtnGrabar.Enabled = True
            tlbarBtnCalcular.Enabled = True
            btnBuscarAduanal.Enabled = True
            btnBuscarCliente.Enabled = True
            btnAsignarCliente.Enabled = True
            btnBuscarNaviera.Enabled = True

        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.Aprobado Or _
                penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Or _
                penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or _
                penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador) Then

            tlbarBtnImpresion.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion) Then
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.Elaboracion) Then
            ' Elaboracion allows reject and incidents but not printing or approving.
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable) Then
            'Pendiente de aprobar solo solicitante
            If (gobjDocumento.nidautoasignado = "") Then
                ' Autoassign is offered only while the document's nidautoasignado is empty. Print,
                ' approve, reject and incidents are enabled either way.
                tlbarBtnAutoasignar.Enabled = True
            End If

            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.SinAutoasignacion) Then
            ' Here autoassign does not depend on nidautoasignado, and approve and reject stay
            ' disabled.
            tlbarBtnIncidencias.Enabled = True
            tlbarBtnAutoasignar.Enabled = True
            tlbarBtnImpresion.Enabled = True

        End If

    End Sub
#End Region
End Class
