Option Compare Text

''' <summary>
''' The base form of the customs screens: it holds the document the screen shows
''' (gobjEJBDocumento, as DocumentoConsulta gives it), its state, type and role, the toolbar
''' (BarraSuperior1) and the steps every screen takes with it: its code, store, sign, reject,
''' self-assign, attach files, print data and navigation through the list it was opened from.
''' The steps of the workflow go through clDocumento1.
''' </summary>
Public Class DefaultForm
    Inherits System.Windows.Forms.Form
    Implements IPantallaDeDocumento

    Public gobjEJBDocumento As New WSEDIV2ControlEJB.ClsDocumento
    Public gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    Public gTipoDocumento As mdlGenerales.enumTipoDocumento
    Public pTipoRolDocumento As Integer
    ''' <summary>The window that opened this one (the advanced query), refreshed on leaving after changes.</summary>
    Public gobjParent As Object
    Public obj As Object
    Public gblnHuboCambios As Boolean = False
    ''' <summary>Position of the document in gobjParent.glstDocumentos.</summary>
    Public gintPosicion As Integer = 0

    Protected components As System.ComponentModel.IContainer
    Public WithEvents BarraSuperior1 As Barra.BarraSuperior
    Public errorProviderForm As System.Windows.Forms.ErrorProvider
    Private lblDocumento As System.Windows.Forms.Label

    Public Sub New()
        Me.components = New System.ComponentModel.Container
        Me.BarraSuperior1 = New Barra.BarraSuperior
        Me.errorProviderForm = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SuspendLayout()
        Me.BarraSuperior1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarraSuperior1.Name = "BarraSuperior1"
        Me.errorProviderForm.ContainerControl = Me
        Me.Controls.Add(Me.BarraSuperior1)
        Me.ResumeLayout(False)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' A screen that brings no controls of its own (only the toolbar, as the stand-ins for the parts
    ''' the program lacks) is shown by the base form: the document's code, state and description
    ''' under the toolbar, a size and a title, and the toolbar's actions. The screens with fields of
    ''' their own lay these out and handle the toolbar themselves, so nothing of this touches them.
    ''' </summary>
    Private Sub DefaultForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Controls.Count <> 1 Then Return
        lblDocumento = New System.Windows.Forms.Label With {.Name = "lblDocumento", .Dock = System.Windows.Forms.DockStyle.Fill, .Padding = New System.Windows.Forms.Padding(8)}
        Me.Controls.Add(lblDocumento)
        lblDocumento.BringToFront()
        Me.ClientSize = New System.Drawing.Size(981, 140)
        Me.Text = If(gobjEJBDocumento.tipo_de_Documento, [Enum].GetName(GetType(mdlGenerales.enumTipoDocumento), gTipoDocumento))
        AddHandler BarraSuperior1.ApiCerrar_Click, AddressOf Salir
        AddHandler BarraSuperior1.ApiAprobar_Click, AddressOf Aprobar
        AddHandler BarraSuperior1.ApiRechazar_Click, AddressOf Rechazar
        AddHandler BarraSuperior1.ApiImpresion_Click, AddressOf imprimirDocumento
        AddHandler BarraSuperior1.ApiIncidencias_Click, Sub() mostrarIncidencias(gobjEJBDocumento)
        AddHandler BarraSuperior1.ApiIzq_Click, Sub()
                                                   undocumentoatraz()
                                                   habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                                               End Sub
        AddHandler BarraSuperior1.ApiDer_Click, Sub()
                                                   undocumentoadelante()
                                                   habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                                               End Sub
        mostrarResumen()
    End Sub

    ''' <summary>The document's code, state and description in the summary of a screen without fields.</summary>
    Private Sub mostrarResumen()
        If lblDocumento Is Nothing Then Return
        lblDocumento.Text = gobjEJBDocumento.codigo_de_documento & vbCrLf & gobjEJBDocumento.descripcion_estado_documento & vbCrLf & gobjEJBDocumento.descripcion
    End Sub

#Region "IPantallaDeDocumento"

    ''' <summary>Opens the screen on a document (pObjDocumento its nid) or on a new one (0).</summary>
    Public Overridable Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.SinAccion) Implements IPantallaDeDocumento.Init
        PAR_ControlMensajes = New clControlMensajes().ActualizaControlMensajes()
        gEstadoDocumentoActual = penumEstadoDoc
        gTipoDocumento = pTipoDocumento
        Me.pTipoRolDocumento = pTipoRolDocumento
        gobjParent = pParent
        If pObjDocumento = 0 Then
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento
        Else
            CType(Me, IPantallaDeDocumento).obtenerDocumento(pObjDocumento)
        End If
        habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        CType(Me, IPantallaDeDocumento).habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>Capture is open while the document can still change and the user holds its role.</summary>
    Public Overridable Sub habilitarDeshabilitarCaptura() Implements IPantallaDeDocumento.habilitarDeshabilitarCaptura
        Dim blnEditable As Boolean = (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar _
            Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion _
            Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Rechazado) _
            And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta)
        habilitaDeshabilitaControles(Me, blnEditable)
    End Sub

    ''' <summary>The base form binds no controls of its own; each screen binds its fields.</summary>
    Public Overridable Sub EnlazarControles() Implements IPantallaDeDocumento.EnlazarControles
    End Sub

    ''' <summary>Loads the document from the server into gobjEJBDocumento and takes its state.</summary>
    Public Overridable Sub obtenerDocumento(ByVal nid As Integer) Implements IPantallaDeDocumento.obtenerDocumento
        Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
        objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, CStr(nid))
        Dim documento As WSEDIV2ControlEJB.ClsDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, clDocumento1.crearObjetoValidausuario(), objCifrado)
        If documento IsNot Nothing Then
            gobjEJBDocumento = documento
            gEstadoDocumentoActual = CInt(documento.nidestado_documento)
        End If
        mostrarResumen()
    End Sub

    ''' <summary>0 when every required field is filled, 1 otherwise (the fields are marked).</summary>
    Public Overridable Function ValidaCampos() As Integer Implements IPantallaDeDocumento.ValidaCampos
        Dim strCampos As String = ""
        limpiarMensajeroDeError(Me, errorProviderForm)
        Return If(validaContenidos(Me, strCampos), 0, 1)
    End Function

    ''' <summary>Sends the document's customs detail with transaction "U".</summary>
    Public Overridable Function actualizacionDeDocumento() As Boolean Implements IPantallaDeDocumento.actualizacionDeDocumento
        Return IsNumeric(crearClDocumento().actualizarDocumento(gobjEJBDocumento))
    End Function

    ''' <summary>Starts a new document of the screen's type, when the user may create it.</summary>
    Public Overridable Sub Nuevo() Implements IPantallaDeDocumento.Nuevo
        If Not validaPermisoDeCreacion(gTipoDocumento) Then
            MsgBox("No cuenta con permisos para crear este documento")
            Return
        End If
        gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento
        gobjEJBDocumento.tipodocumento = CInt(gTipoDocumento)
        gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
        gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar
        limpiarControles(Me)
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        CType(Me, IPantallaDeDocumento).habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>Signs the document digitally and passes it on through the flow.</summary>
    Public Overridable Sub Aprobar() Implements IPantallaDeDocumento.Aprobar
        If validaAutoAsignacion(False) AndAlso firmarDocumentoDigitalmente() _
            AndAlso ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
            gblnHuboCambios = True
            CType(Me, IPantallaDeDocumento).obtenerDocumento(CInt(gobjEJBDocumento.nid))
        End If
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    ''' <summary>Keeps the data of the document shown as a new one to be stored.</summary>
    Public Overridable Sub Copiar() Implements IPantallaDeDocumento.Copiar
        If Not validaPermisoDeCreacion(gTipoDocumento) Then Return
        gobjEJBDocumento.nid = ""
        gobjEJBDocumento.codigo_de_documento = ""
        gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
        gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        CType(Me, IPantallaDeDocumento).habilitarDeshabilitarCaptura()
    End Sub

    Public Overridable Sub Rechazar() Implements IPantallaDeDocumento.Rechazar
        If RechazarDocumento() Then CType(Me, IPantallaDeDocumento).obtenerDocumento(CInt(gobjEJBDocumento.nid))
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    ''' <summary>Shows the document's data (as it is signed) in the print window.</summary>
    Public Overridable Sub imprimirDocumento() Implements IPantallaDeDocumento.imprimirDocumento, IPantallaDeDocumento.Imprimir
        Dim objReporte As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim objForma As New FormaDeImpresion
        objReporte.SetDataSource(crearDocumentoParaFirma())
        objForma.CrystalReportViewer1.ReportSource = objReporte
        objForma.Show()
    End Sub

#End Region

#Region "Flujo del documento"

    ''' <summary>Enables the toolbar by the document's state and the user's role.</summary>
    Public Sub habilitaBotonesPorEstado(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento, ByVal pRol As Integer, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pObjDocumento As Object)
        mdlGenerales.habilitaBotonesPorEstado(Me, penEstadoDeDocto, pRol, pTipoDocumento, pObjDocumento)
        ' The customs screens keep a new document in Nuevo (or in elaboration, 0) until it is first
        ' stored (their Guardar creates it on that state), so whoever may start one may also save it,
        ' and one in elaboration is saved by who holds its role.
        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo Then BarraSuperior1.tlbarBtnGrabar.Enabled = validaPermisoDeCreacion(pTipoDocumento)
        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Elaboracion Then BarraSuperior1.tlbarBtnGrabar.Enabled = tieneElRolUsuario(pRol).Equals("1")
        ' Some keep it in one of those states after storing it ("No olvide Firmar"): once it has its nid,
        ' who holds its role may sign it.
        Dim documento As WSEDIV2ControlEJB.ClsDocumento = TryCast(pObjDocumento, WSEDIV2ControlEJB.ClsDocumento)
        If (penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Elaboracion) _
            AndAlso documento IsNot Nothing AndAlso Not String.IsNullOrEmpty(documento.nid) Then BarraSuperior1.tlbarBtnAprobar.Enabled = tieneElRolUsuario(pRol).Equals("1")
        ' Previous and next through the list a stored document was opened from, as far as its ends.
        Dim lista As Array = documentosDeLaLista()
        If penEstadoDeDocto <> mdlGenerales.enumEstadoDeDocumento.Nuevo AndAlso penEstadoDeDocto <> mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar AndAlso lista IsNot Nothing Then
            BarraSuperior1.tlbarBtnIzq.Enabled = gintPosicion > 0
            BarraSuperior1.tlbarBtnDer.Enabled = gintPosicion < lista.Length - 1
        End If
    End Sub

    ''' <summary>The documents of the list the screen was opened from (gobjParent.glstDocumentos), or Nothing.</summary>
    Private Function documentosDeLaLista() As Array
        If gobjParent Is Nothing Then Return Nothing
        Try
            Return gobjParent.glstDocumentos
        Catch ex As MissingMemberException
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Asks the server for the new document's header (pstrEmpresaDestino the company it goes to)
    ''' and takes its nid, code, date and state.
    ''' </summary>
    Public Function obtenerCodigoDeDocumento(ByVal pstrEmpresaDestino As String) As String
        Dim objDocumento As clDocumento1 = crearClDocumento()
        objDocumento.nidempresadestino = pstrEmpresaDestino
        Dim strCodigo As String = objDocumento.obtenerCodigoDeDocumento()
        If strCodigo <> "" Then
            gobjEJBDocumento.nid = objDocumento.nid
            gobjEJBDocumento.codigo_de_documento = objDocumento.codigo
            gobjEJBDocumento.fechacreacion = objDocumento.fechacreacion
            gobjEJBDocumento.nidestado_documento = objDocumento.estadodoc
            gobjEJBDocumento.estado_documento = objDocumento.estadodoc
            gobjEJBDocumento.descripcion_estado_documento = objDocumento.nombre_estadodoc
            gobjEJBDocumento.nidAutoasignadoActual = objDocumento.nidautoasignado
        Else
            MsgBox(objDocumento.mensajes)
        End If
        Return strCodigo
    End Function

    ''' <summary>Signs the document in the flow (the signature of the company that has it).</summary>
    Public Function ControlDeFlujos(ByVal pNidEmpresa As String, ByVal pNidUsuario As String) As Boolean
        Dim objDocumento As clDocumento1 = crearClDocumento()
        ControlDeFlujos = objDocumento.firmar(pNidEmpresa, pNidUsuario)
        MsgBox(objDocumento.mensajes)
    End Function

    ''' <summary>Takes the document for the user; True when the server gave it to him.</summary>
    Public Function Autoasignar(ByVal pNidEmpresa As String, ByVal pNidUsuario As String) As Boolean
        Dim objDocumento As clDocumento1 = crearClDocumento()
        Autoasignar = objDocumento.autoasignar(pNidEmpresa, pNidUsuario)
        If Autoasignar Then gobjEJBDocumento.nidAutoasignadoActual = pNidUsuario
    End Function

    ''' <summary>
    ''' The toolbar's Asignar: takes the document for the session user when nobody holds it (the
    ''' screens' own handlers of this event are empty), shows the server's answer and refreshes the
    ''' buttons, so the one who took it can approve or reject it.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click
        If validaAutoAsignacion(True) Then
            Dim objDocumento As clDocumento1 = crearClDocumento()
            If objDocumento.autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                gobjEJBDocumento.nidAutoasignadoActual = PAR_ValidaUsuario.nidusuario
                gblnHuboCambios = True
            End If
            MsgBox(objDocumento.mensajes)
        Else
            MsgBox("El documento esta siendo operado por otro usuario")
        End If
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    ''' <summary>Sends the document back to its creator with the reason the user gives.</summary>
    Public Function RechazarDocumento() As Boolean
        Dim strMotivo As String = obtenerMotivoRechazo(Me, gobjEJBDocumento)
        If strMotivo = "" Then
            MsgBox("Debe indicar el motivo del rechazo")
            Return False
        End If
        Dim objDocumento As clDocumento1 = crearClDocumento()
        ' The reject is the session user's act, as the signature that ControlDeFlujos sends.
        objDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
        objDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
        RechazarDocumento = objDocumento.rechazar(strMotivo)
        MsgBox(objDocumento.mensajes)
        If RechazarDocumento Then
            gblnHuboCambios = True
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Rechazado
        End If
    End Function

    ''' <summary>
    ''' True when the document, as the server has it now, is taken by this user, or, for a
    ''' self-assignment (pblnEsAutoasignacion), is taken by nobody.
    ''' </summary>
    Public Function validaAutoAsignacion(Optional ByVal pblnEsAutoasignacion As Boolean = False) As Boolean
        Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
        Dim documento As WSEDIV2ControlEJB.ClsDocumento
        Try
            objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, CStr(gobjEJBDocumento.nid))
            documento = WS_WSEDIV2ControlEJB.DocumentoConsulta(CLng(gobjEJBDocumento.nid), clDocumento1.crearObjetoValidausuario(), objCifrado)
        Catch ex As Exception
            documento = Nothing
        End Try
        If documento Is Nothing Then Return False
        If pblnEsAutoasignacion Then Return String.IsNullOrEmpty(documento.nidAutoasignadoActual)
        Return CStr(documento.nidAutoasignadoActual) = CStr(PAR_ValidaUsuario.nidusuario)
    End Function

    ''' <summary>Stores an attachment of the document ("N": a path of this machine).</summary>
    Public Function almacenarArchivo(ByVal pstrArchivo As String, ByVal pEstado As String, Optional ByVal pDescripcion As String = "") As Boolean
        Return crearClDocumento().almacenarArchivo(pstrArchivo, pEstado, pDescripcion)
    End Function

    ''' <summary>Writes the signed copy of the document and opens the signing window on it.</summary>
    Public Function firmarDocumentoDigitalmente() As Boolean
        Dim strOriginal As String = gobjEJBDocumento.codigo_de_documento & ".xml"
        Dim strResultado As String = ""
        Return mostrarProcesoDeFirma(crearDocumentoParaFirma(), strOriginal, "f" & strOriginal, Me, gobjEJBDocumento.nid, strResultado, gTipoDocumento, True)
    End Function

    ''' <summary>The signatures of the document, one a line, for the reports' ExpedienteFirma.</summary>
    Public Function firmaReportes() As String
        Dim strFirma As String = ""
        If gobjEJBDocumento.relacionFirmaExpediente IsNot Nothing Then
            For Each firma As WSEDIV2ControlEJB.ClsFirmaExpediente In gobjEJBDocumento.relacionFirmaExpediente
                strFirma = strFirma & "Empresa: " & firma.nombre_empresa & " Responsable: " & firma.nombre_usuario & "  Expediente: " & firma.nid & " Sello Digital:" & firma.hash & vbNewLine
            Next
        End If
        Return strFirma
    End Function

    ''' <summary>
    ''' Puts the Code 39 barcode of the document's nid into the report's data (table
    ''' CODIGOBARRAS: NIDDOCUMENTO, CODIGO, IMAGEN).
    ''' </summary>
    Public Sub generarCodigoBarras(ByVal pDatos As DataSet)
        Dim escritor As New ZXing.BarcodeWriter
        escritor.Format = ZXing.BarcodeFormat.CODE_39
        escritor.Options = New ZXing.Common.EncodingOptions With {.Width = 300, .Height = 60}
        Dim imagen() As Byte
        Using mapa As System.Drawing.Bitmap = escritor.Write(CStr(gobjEJBDocumento.nid)), flujo As New System.IO.MemoryStream
            mapa.Save(flujo, System.Drawing.Imaging.ImageFormat.Png)
            imagen = flujo.ToArray()
        End Using
        If Not pDatos.Tables.Contains("CODIGOBARRAS") Then
            Dim tabla As DataTable = pDatos.Tables.Add("CODIGOBARRAS")
            tabla.Columns.Add("NIDDOCUMENTO", GetType(String))
            tabla.Columns.Add("CODIGO", GetType(String))
            tabla.Columns.Add("IMAGEN", GetType(Byte()))
        End If
        pDatos.Tables("CODIGOBARRAS").Clear()
        pDatos.Tables("CODIGOBARRAS").Rows.Add(gobjEJBDocumento.nid, gobjEJBDocumento.codigo_de_documento, imagen)
    End Sub

    ''' <summary>True when every file added on this machine to the attachments can still be found.</summary>
    Public Function ValidarRutasArchivos(ByVal pArchivos As ucArchivos) As Boolean
        Dim strMensaje As String = ""
        For i As Integer = 0 To pArchivos.Cuantos - 1
            ' Only the new ones: a file the server already holds carries its nid (CODIGO).
            If Convert.ToString(pArchivos.gridArchivos.Rows(i).Cells("CODIGO").Value) <> "" Then Continue For
            If Not existeArchivo(pArchivos.Descripcion(i)) AndAlso Not existeArchivo(PAR_DIRECTORIOROOT & "\ANEXOS\" & obtenerNombreDeArchivo(pArchivos.Descripcion(i))) Then
                strMensaje = strMensaje & "No se puede ubicar el archivo: " & pArchivos.Descripcion(i) & vbCrLf
            End If
        Next
        errorProviderForm.SetError(pArchivos, strMensaje)
        Return strMensaje = ""
    End Function

    ''' <summary>Closes the screen, refreshing the list it came from when the document changed.</summary>
    Public Sub Salir()
        If gobjParent IsNot Nothing AndAlso gblnHuboCambios Then gobjParent.ejecutarConsulta()
        Me.Close()
    End Sub

    Public Sub undocumentoatraz()
        If gobjParent Is Nothing OrElse gobjParent.glstDocumentos Is Nothing Then Return
        If gintPosicion <= 0 Then
            BarraSuperior1.tlbarBtnIzq.Enabled = False
            gintPosicion = 0
        Else
            gintPosicion = gintPosicion - 1
            BarraSuperior1.tlbarBtnDer.Enabled = True
        End If
        CType(Me, IPantallaDeDocumento).obtenerDocumento(CInt(gobjParent.glstDocumentos(gintPosicion).nid))
    End Sub

    Public Sub undocumentoadelante()
        If gobjParent Is Nothing OrElse gobjParent.glstDocumentos Is Nothing Then Return
        If gintPosicion >= gobjParent.glstDocumentos.Length - 1 Then
            BarraSuperior1.tlbarBtnDer.Enabled = False
            gintPosicion = gobjParent.glstDocumentos.Length - 1
        Else
            gintPosicion = gintPosicion + 1
            BarraSuperior1.tlbarBtnIzq.Enabled = True
        End If
        CType(Me, IPantallaDeDocumento).obtenerDocumento(CInt(gobjParent.glstDocumentos(gintPosicion).nid))
    End Sub

    ''' <summary>The session user and company, as the ControlEJB operations ask for them.</summary>
    Protected Shared Function crearObjetoValidausuario() As WSEDIV2ControlEJB.ClsValidaUsuario
        Return clDocumento1.crearObjetoValidausuario()
    End Function

    ''' <summary>The workflow client for the document shown: its nid, type, company and user.</summary>
    Private Function crearClDocumento() As clDocumento1
        Dim objDocumento As New clDocumento1
        objDocumento.nid = gobjEJBDocumento.nid
        objDocumento.tipodocumento = If(gobjEJBDocumento.tipodocumento, CStr(CInt(gTipoDocumento)))
        objDocumento.nidempresa = If(gobjEJBDocumento.nidempresa, PAR_ValidaUsuario.nidempresa)
        objDocumento.nidusuario = If(gobjEJBDocumento.nidusuario, PAR_ValidaUsuario.nidusuario)
        Return objDocumento
    End Function

    ''' <summary>The document as it is signed and printed: header, vehicles and ORIGINAL\code.xml.</summary>
    Private Function crearDocumentoParaFirma() As DS_docfirma
        Dim ds As New DS_docfirma
        Dim encabezado As DS_docfirma.ENCABEZADORow = ds.ENCABEZADO.NewENCABEZADORow
        encabezado.FOLIO_DE__INGRESO = gobjEJBDocumento.codigo_de_documento
        encabezado.FECHA_TRAMITE = gobjEJBDocumento.fechacreacion
        If gobjEJBDocumento.empresa_Solicitante IsNot Nothing Then encabezado.EMPRESA_SOLICITANTE = gobjEJBDocumento.empresa_Solicitante.razon_Social
        If gobjEJBDocumento.documentoAduanaMultiple IsNot Nothing AndAlso gobjEJBDocumento.documentoAduanaMultiple.Length > 0 Then
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultiple = gobjEJBDocumento.documentoAduanaMultiple(0)
            encabezado.RECITO_DESTINATARIO = detalle.nidempresadestino
            encabezado.PEDIMENTO = detalle.referenciaAduana
            encabezado.CLAUSULAS_DE_LA_SOLICITUD = detalle.comentarios
            encabezado.CALIDAD_REVISION = detalle.observacionessupervisor
            ds.ENCABEZADO.AddENCABEZADORow(encabezado)
            If detalle.aduanaMultipleVehiculos IsNot Nothing Then
                For Each vehiculo As WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos In detalle.aduanaMultipleVehiculos
                    Dim renglon As DS_docfirma.DATOS_VEHICULORow = ds.DATOS_VEHICULO.NewDATOS_VEHICULORow
                    renglon.FOLIO_DE_INGRESO = gobjEJBDocumento.codigo_de_documento
                    renglon.PLACAS = vehiculo.placa_de_Vehiculo
                    renglon.DATOS_DELVEHICULO = vehiculo.marca_de_Vehiculo & " " & vehiculo.modelo_de_Vehiculo
                    ds.DATOS_VEHICULO.AddDATOS_VEHICULORow(renglon)
                Next
            End If
        Else
            ds.ENCABEZADO.AddENCABEZADORow(encabezado)
        End If
        ds.AcceptChanges()
        Return ds
    End Function

#End Region

End Class
