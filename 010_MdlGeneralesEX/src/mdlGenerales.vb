Option Compare Text

''' <summary>
''' The routines every screen shares: the session rules (roles, creation permissions, which
''' buttons a state allows), the form helpers, the local files (configuration, catalogs,
''' attachments) and the dialogs of this library (catalog picker, text viewer, signing).
''' </summary>
Partial Public Module mdlGenerales

    ''' <summary>The host's main window; screens opened from a library hang from it.</summary>
    Public FPrincipal As Object

    ''' <summary>Largest attachment a screen accepts, 1.5 MB.</summary>
    Private Const TAMANO_MAXIMO_DE_ARCHIVO As Long = 1572864

#Region "Cifrado"

    ''' <summary>
    ''' Passes every public text field and property of pObjeto through DesEncriptado, and does the
    ''' same to each object held in its arrays (the roles of a ValidaUsuario). Returns the same
    ''' object.
    ''' </summary>
    Public Function DesEncriptaClaseValidaUsuario(ByVal pObjeto As Object, ByVal pVariante As String) As Object
        If pObjeto Is Nothing Then Return Nothing
        For Each propiedad As System.Reflection.PropertyInfo In pObjeto.GetType().GetProperties()
            If propiedad.CanRead AndAlso propiedad.CanWrite AndAlso propiedad.GetIndexParameters().Length = 0 Then
                propiedad.SetValue(pObjeto, DesEncriptaValor(propiedad.GetValue(pObjeto, Nothing), propiedad.PropertyType, pVariante), Nothing)
            End If
        Next
        For Each campo As System.Reflection.FieldInfo In pObjeto.GetType().GetFields()
            If Not campo.IsInitOnly Then campo.SetValue(pObjeto, DesEncriptaValor(campo.GetValue(pObjeto), campo.FieldType, pVariante))
        Next
        Return pObjeto
    End Function

    Private Function DesEncriptaValor(ByVal pValor As Object, ByVal pTipo As Type, ByVal pVariante As String) As Object
        If pTipo Is GetType(String) Then Return DesEncriptado(CStr(pValor), pVariante)
        If pTipo.IsArray AndAlso pValor IsNot Nothing Then
            For Each elemento As Object In CType(pValor, Array)
                If elemento IsNot Nothing AndAlso Not elemento.GetType().IsValueType Then DesEncriptaClaseValidaUsuario(elemento, pVariante)
            Next
        End If
        Return pValor
    End Function

    ''' <summary>
    ''' Encrypts a text of the local configuration (the signers' passwords in configuracionLocal.xml)
    ''' with AES, the key of pintBits bits derived from the pass phrase. Returns Base64.
    ''' </summary>
    Public Function Encrypt(ByVal pstrTexto As String, ByVal pstrClave As String, ByVal pintBits As Integer) As String
        Using aes As System.Security.Cryptography.Aes = CifradorLocal(pstrClave, pintBits)
            Dim datos As Byte() = System.Text.Encoding.UTF8.GetBytes(pstrTexto)
            Using cifrador As System.Security.Cryptography.ICryptoTransform = aes.CreateEncryptor()
                Return Convert.ToBase64String(cifrador.TransformFinalBlock(datos, 0, datos.Length))
            End Using
        End Using
    End Function

    ''' <summary>Decrypts what Encrypt gave for the same pass phrase and key size.</summary>
    Public Function Decrypt(ByVal pstrCifrado As String, ByVal pstrClave As String, ByVal pintBits As Integer) As String
        If String.IsNullOrEmpty(pstrCifrado) Then Return ""
        Using aes As System.Security.Cryptography.Aes = CifradorLocal(pstrClave, pintBits)
            Dim datos As Byte() = Convert.FromBase64String(pstrCifrado)
            Using descifrador As System.Security.Cryptography.ICryptoTransform = aes.CreateDecryptor()
                Return System.Text.Encoding.UTF8.GetString(descifrador.TransformFinalBlock(datos, 0, datos.Length))
            End Using
        End Using
    End Function

    Private Function CifradorLocal(ByVal pstrClave As String, ByVal pintBits As Integer) As System.Security.Cryptography.Aes
        Dim sal As Byte() = System.Text.Encoding.UTF8.GetBytes("configuracionLocal")
        Using derivador As New System.Security.Cryptography.Rfc2898DeriveBytes(pstrClave, sal, 1000)
            Dim aes As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
            aes.KeySize = pintBits
            aes.Key = derivador.GetBytes(pintBits \ 8)
            aes.IV = derivador.GetBytes(16)
            Return aes
        End Using
    End Function

    ''' <summary>
    ''' The pass phrase of the local configuration's ciphers (the signers' files and passwords in
    ''' configuracionLocal.xml), handed out in a SecureString: the same phrase the signing window
    ''' decrypts with.
    ''' </summary>
    Public Function secureString() As System.Security.SecureString
        Dim clave As New System.Security.SecureString
        For Each caracter As Char In "<CLAVE_DESCIFRADO>"
            clave.AppendChar(caracter)
        Next
        clave.MakeReadOnly()
        Return clave
    End Function

    ''' <summary>The SHA-256 of a file as hexadecimal text (the fingerprint shown after signing).</summary>
    Public Function getFileSHA256(ByVal pstrArchivo As String) As String
        Using sha As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create(), flujo As System.IO.FileStream = System.IO.File.OpenRead(pstrArchivo)
            Return BitConverter.ToString(sha.ComputeHash(flujo)).Replace("-", "")
        End Using
    End Function

    ''' <summary>The SHA-256 of pBytes followed by the text pstrComplemento, as hexadecimal text.</summary>
    Public Function getSHA256BytesToString(ByVal pBytes As Byte(), ByVal pstrComplemento As String) As String
        Dim complemento As Byte() = System.Text.Encoding.Default.GetBytes(If(pstrComplemento, ""))
        Dim todo(pBytes.Length + complemento.Length - 1) As Byte
        pBytes.CopyTo(todo, 0)
        complemento.CopyTo(todo, pBytes.Length)
        Using sha As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create()
            Return BitConverter.ToString(sha.ComputeHash(todo)).Replace("-", "")
        End Using
    End Function

#End Region

#Region "Controles de las formas"

    ''' <summary>Empties the text of every editor of the form.</summary>
    Public Sub limpiarControles(ByVal pForma As Control)
        For Each control As Control In pForma.Controls
            If TypeOf control Is TextBoxBase OrElse TypeOf control Is ComboBox Then
                control.Text = ""
            ElseIf control.HasChildren AndAlso Not TypeOf control Is UserControl Then
                limpiarControles(control)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables or disables the capture controls of the form. The toolbar buttons are left as they
    ''' are: habilitaBotonesPorEstado sets them.
    ''' </summary>
    Public Sub habilitaDeshabilitaControles(ByVal pForma As Control, ByVal pblnHabilitar As Boolean)
        For Each control As Control In pForma.Controls
            If control.Name.StartsWith("tlbarBtn") OrElse TypeOf control Is Barra.BarraSuperior Then Continue For
            If esContenedor(control) Then
                habilitaDeshabilitaControles(control, pblnHabilitar)
            Else
                control.Enabled = pblnHabilitar
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables or disables the controls whose name starts with pstrNombre: one control by its whole
    ''' name, or a family of them by their common start ("btnAgregar" for btnAgregarVeh, BtnAgregarCont...).
    ''' </summary>
    Public Sub habilitaDeshabilitaControlesPorNombre(ByVal pForma As Control, ByVal pblnHabilitar As Boolean, ByVal pstrNombre As String)
        For Each control As Control In pForma.Controls
            If control.Name.StartsWith(pstrNombre, StringComparison.OrdinalIgnoreCase) Then control.Enabled = pblnHabilitar
            If control.HasChildren Then habilitaDeshabilitaControlesPorNombre(control, pblnHabilitar, pstrNombre)
        Next
    End Sub

    ''' <summary>Hides every control of the form; the caller shows the ones it needs.</summary>
    Public Sub ocultaControles(ByVal pForma As Control)
        For Each control As Control In pForma.Controls
            If esContenedor(control) Then
                ocultaControles(control)
            Else
                control.Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears the error marks of the form. The provider is the form's own, so clearing all its marks
    ''' clears the form's; walking the controls instead would make Mono's provider put an icon window
    ''' beside each one (into the collection being walked, or into a tab control, which refuses it).
    ''' </summary>
    Public Sub limpiarMensajeroDeError(ByVal pForma As Control, ByVal pErrorProvider As ErrorProvider)
        pErrorProvider.Clear()
    End Sub

    ''' <summary>
    ''' True when every visible control tagged "REQUERIDO" holds a value. The names of the empty
    ''' ones are added to pstrCampos, one a line.
    ''' </summary>
    Public Function validaContenidos(ByVal pForma As Control, ByRef pstrCampos As String) As Boolean
        Dim blnCompleto As Boolean = True
        For Each control As Control In pForma.Controls
            If control.HasChildren AndAlso Not CStr(control.Tag) = "REQUERIDO" Then
                If Not validaContenidos(control, pstrCampos) Then blnCompleto = False
            ElseIf CStr(control.Tag) = "REQUERIDO" AndAlso control.Visible AndAlso _
                If(TypeOf control Is Infragistics.Win.UltraWinGrid.UltraGrid, Not validaSiDataGridTieneInformacion(control), control.Text.Trim = "") Then
                pstrCampos = pstrCampos & vbCrLf & control.Name
                blnCompleto = False
            End If
        Next
        Return blnCompleto
    End Function

    Public Function validaSiDataGridTieneInformacion(ByVal pGrid As Object) As Boolean
        Return pGrid.Rows.Count > 0
    End Function

    ''' <summary>Enables or disables every grid of the form.</summary>
    Public Sub HabilitaDeshabilitaGrids(ByVal pForma As Control, ByVal pblnHabilitar As Boolean)
        For Each control As Control In pForma.Controls
            If TypeOf control Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                control.Enabled = pblnHabilitar
            ElseIf control.HasChildren Then
                HabilitaDeshabilitaGrids(control, pblnHabilitar)
            End If
        Next
    End Sub

    Private Function esContenedor(ByVal pControl As Control) As Boolean
        Return TypeOf pControl Is GroupBox OrElse TypeOf pControl Is Panel OrElse TypeOf pControl Is TabControl _
            OrElse TypeOf pControl Is TabPage OrElse TypeOf pControl Is SplitContainer _
            OrElse pControl.GetType().Name.Contains("GroupBox") OrElse pControl.GetType().Name.Contains("Tab")
    End Function

#End Region

#Region "Roles y estados"

    ''' <summary>"1" when the session user holds the role, else "0".</summary>
    Public Function tieneElRolUsuario(ByVal pRol As Integer) As String
        If PAR_ValidaUsuario.DUsuarioRol IsNot Nothing Then
            For Each rol As WSEDIV2Control.UsuarioRol In PAR_ValidaUsuario.DUsuarioRol
                If rol IsNot Nothing AndAlso rol.nidpermisos = CStr(pRol) Then Return "1"
            Next
        End If
        Return "0"
    End Function

    ''' <summary>"1" when the session user's company holds the role, else "0".</summary>
    Public Function tieneRolEmpresa(ByVal pRol As String) As String
        If PAR_ValidaUsuario.DEmpresaRol IsNot Nothing Then
            For Each rol As WSEDIV2Control.EmpresaRoles In PAR_ValidaUsuario.DEmpresaRol
                If rol IsNot Nothing AndAlso rol.nidrol = pRol Then Return "1"
            Next
        End If
        Return "0"
    End Function

    ''' <summary>"1" when the session user holds the permission, else "0".</summary>
    Public Function tieneElPermisoUsuario(ByVal pPermiso As permisoUsuario) As String
        If PAR_ValidaUsuario.usuarioPermisos IsNot Nothing Then
            For Each permiso As WSEDIV2Control.UsuarioRol In PAR_ValidaUsuario.usuarioPermisos
                If permiso IsNot Nothing AndAlso permiso.nidpermisos = CStr(CInt(pPermiso)) Then Return "1"
            Next
        End If
        Return "0"
    End Function

    ''' <summary>
    ''' True when the session user may create documents of the type: he holds the permission that
    ''' opens its screen in the main window (the same numbers the login reads).
    ''' </summary>
    Public Function validaPermisoDeCreacion(ByVal pTipoDocumento As enumTipoDocumento) As Boolean
        Dim strPermiso As String = ""
        Select Case pTipoDocumento
            Case enumTipoDocumento.AvisoDeArribo : strPermiso = "4"
            Case enumTipoDocumento.SamM3 : strPermiso = "12"
            Case enumTipoDocumento.ModProgramacion : strPermiso = "13"
            Case enumTipoDocumento.SolicitudMultiple : strPermiso = "10"
            Case enumTipoDocumento.PlaneacionDeBuques : strPermiso = "21"
            Case enumTipoDocumento.IntensionDePago : strPermiso = "19"
            Case enumTipoDocumento.EntradaEquipoComputo : strPermiso = "24"
            Case enumTipoDocumento.Traspaleo : strPermiso = "25"
            Case enumTipoDocumento.EntradaSalidaEquipo : strPermiso = "27"
            Case enumTipoDocumento.Avituallamiento : strPermiso = "28"
            Case enumTipoDocumento.TomaMuestras : strPermiso = "29"
            Case enumTipoDocumento.RevisionEquipaje : strPermiso = "30"
            Case enumTipoDocumento.EmbarqueyDesembarque : strPermiso = "31"
            Case enumTipoDocumento.CambioConsiganacion : strPermiso = "32"
            Case enumTipoDocumento.Etiquetados : strPermiso = "33"
            Case enumTipoDocumento.FormatoUnicoDeAccesoAlPuerto : strPermiso = "34"
            Case enumTipoDocumento.Sellos : strPermiso = "35"
            Case enumTipoDocumento.DespachoLugarDistinto : strPermiso = "36"
            Case enumTipoDocumento.MermasYDesperdicios : strPermiso = "37"
            Case enumTipoDocumento.SuministroCombustible : strPermiso = "38"
            Case enumTipoDocumento.ContenedoresVacios : strPermiso = "39"
            Case enumTipoDocumento.SolicitudInfraestructura : strPermiso = "40"
            Case enumTipoDocumento.SolicitudAltaDeEmpresaUsuarios : strPermiso = "42"
            Case enumTipoDocumento.capitaniaPermisoSalida : strPermiso = "43"
            Case enumTipoDocumento.capitaniaPermisoFondeo : strPermiso = "44"
            Case enumTipoDocumento.PermisoEntradaFondeoMovimiento : strPermiso = "45"
            Case enumTipoDocumento.capitaniaCartanoAdeudo : strPermiso = "46"
            Case enumTipoDocumento.actaDeProgramacion : strPermiso = "47"
            Case enumTipoDocumento.ordencompra : strPermiso = "49"
        End Select
        If strPermiso = "" OrElse PAR_ValidaUsuario.usuarioPermisos Is Nothing Then Return False
        For Each permiso As WSEDIV2Control.UsuarioRol In PAR_ValidaUsuario.usuarioPermisos
            If permiso IsNot Nothing AndAlso permiso.nidpermisos = strPermiso Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Enables the toolbar buttons of the form (the tlbarBtn* buttons, on the form or in its
    ''' BarraSuperior) that the document's state allows: a new one can only be saved, one in the
    ''' flow can be saved, signed, rejected or taken, a closed one only printed or copied. Saving,
    ''' signing, rejecting and taking also need the document's role; Nuevo and Copiar need the
    ''' permission to create its type.
    ''' </summary>
    Public Sub habilitaBotonesPorEstado(ByVal pForma As Control, ByVal penEstadoDeDocto As enumEstadoDeDocumento, ByVal pRol As Integer, ByVal pTipoDocumento As enumTipoDocumento, ByVal pObjDocumento As Object)
        Dim blnRol As Boolean = tieneElRolUsuario(pRol).Equals("1")
        Dim blnCrear As Boolean = validaPermisoDeCreacion(pTipoDocumento)
        Dim blnSinAsignar As Boolean = obtenerAutoasignado(pObjDocumento) = ""

        For Each strBoton As String In New String() {"Nuevo", "Grabar", "Impresion", "Aprobar", "Rechazar", "Incidencias", "Autoasignar", "CopiarDocumento", "DesHacer"}
            habilitaBoton(pForma, strBoton, False)
        Next
        habilitaBoton(pForma, "Cerrar", True)

        Select Case penEstadoDeDocto
            Case enumEstadoDeDocumento.Nuevo
                habilitaBoton(pForma, "Nuevo", blnCrear)
            Case enumEstadoDeDocumento.NuevoAGuardar, enumEstadoDeDocumento.EnEstadoDeActualizacion
                habilitaBoton(pForma, "Grabar", True)
                habilitaBoton(pForma, "DesHacer", True)
            Case enumEstadoDeDocumento.Aprobado, enumEstadoDeDocumento.Rechazado, enumEstadoDeDocumento.Terminado
                habilitaBoton(pForma, "Nuevo", blnCrear)
                habilitaBoton(pForma, "Impresion", True)
                habilitaBoton(pForma, "Incidencias", True)
                If penEstadoDeDocto <> enumEstadoDeDocumento.Aprobado Then habilitaBoton(pForma, "CopiarDocumento", blnCrear)
                If penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Then
                    habilitaBoton(pForma, "Grabar", blnRol)
                    habilitaBoton(pForma, "Aprobar", blnRol)
                End If
            Case enumEstadoDeDocumento.PendienteDeAprobacion
                habilitaBoton(pForma, "Autoasignar", blnRol And blnSinAsignar)
                habilitaBoton(pForma, "Grabar", blnRol)
                habilitaBoton(pForma, "Aprobar", blnRol)
                habilitaBoton(pForma, "Rechazar", blnRol)
                habilitaBoton(pForma, "Impresion", True)
                habilitaBoton(pForma, "Incidencias", True)
            Case enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
                habilitaBoton(pForma, "Autoasignar", blnRol And blnSinAsignar)
                habilitaBoton(pForma, "Aprobar", blnRol)
                habilitaBoton(pForma, "Rechazar", blnRol)
                habilitaBoton(pForma, "Incidencias", True)
            Case enumEstadoDeDocumento.Elaboracion
                habilitaBoton(pForma, "Rechazar", blnRol)
                habilitaBoton(pForma, "Incidencias", True)
            Case enumEstadoDeDocumento.SinAutoasignacion
                habilitaBoton(pForma, "Autoasignar", blnRol)
                habilitaBoton(pForma, "Impresion", True)
                habilitaBoton(pForma, "Incidencias", True)
            Case enumEstadoDeDocumento.Cancelado, enumEstadoDeDocumento.ErrorEnDocumento
                habilitaBoton(pForma, "Incidencias", True)
        End Select
    End Sub

    Private Sub habilitaBoton(ByVal pForma As Control, ByVal pstrBoton As String, ByVal pblnHabilitar As Boolean)
        For Each boton As Control In pForma.Controls.Find("tlbarBtn" & pstrBoton, True)
            boton.Enabled = pblnHabilitar
        Next
    End Sub

    ''' <summary>
    ''' Enables the toolbar of a screen whose records are sent without a flow of signatures: after
    ''' opening or sending one (BarraControlDeshacer) a new record can be started, while one is
    ''' being written (BarraControlNuevo) it can be sent. Closing is always possible.
    ''' </summary>
    Public Sub habilitaBotonesSinFirma(ByVal pstrBarra As String, ByVal pForma As Control)
        For Each strBoton As String In New String() {"Impresion", "Aprobar", "Rechazar", "Incidencias", "Autoasignar", "CopiarDocumento", "DesHacer"}
            habilitaBoton(pForma, strBoton, False)
        Next
        habilitaBoton(pForma, "Nuevo", pstrBarra = PAR_ControlMensajes.BarraControlDeshacer)
        habilitaBoton(pForma, "Grabar", pstrBarra = PAR_ControlMensajes.BarraControlNuevo)
        habilitaBoton(pForma, "Cerrar", True)
    End Sub

    ''' <summary>Who took the document: nidAutoasignadoActual of a ClsDocumento, nidautoasignado of the host's documents.</summary>
    Private Function obtenerAutoasignado(ByVal pObjDocumento As Object) As String
        If pObjDocumento Is Nothing Then Return ""
        If TypeOf pObjDocumento Is WSEDIV2ControlEJB.ClsDocumento Then Return If(CType(pObjDocumento, WSEDIV2ControlEJB.ClsDocumento).nidAutoasignadoActual, "")
        If TypeOf pObjDocumento Is inDocumento Then Return If(CType(pObjDocumento, inDocumento).nidautoasignado, "")
        If pObjDocumento.GetType().GetProperty("nidautoasignado") Is Nothing Then Return ""
        Return If(CStr(pObjDocumento.nidautoasignado), "")
    End Function

    ''' <summary>Asks the reason of a rejection in the text window; "" when the user gives none.</summary>
    Public Function obtenerMotivoRechazo(ByVal pForma As Form, ByVal pObjDocumento As Object) As String
        Using frm As New documentoTexto
            frm.Init(TryCast(pObjDocumento, WSEDIV2ControlEJB.ClsDocumento), "Motivo de Rechazo", True)
            frm.ShowDialog(pForma)
            Return frm.gstrValorDeRetorno.Trim
        End Using
    End Function

    ''' <summary>Shows the incidents the server holds for the document, one a line, in the text window.</summary>
    Public Sub mostrarIncidencias(ByVal pObjDocumento As Object)
        Dim incidencias As WSEDIV2Control.Incidencias() = Nothing
        Dim texto As New System.Text.StringBuilder
        Try
            incidencias = WS_WSEDIV2Control.IncidenciasConsulta(CStr(pObjDocumento.nidempresa), CStr(pObjDocumento.nidusuario), CStr(pObjDocumento.nid))
        Catch ex As Exception
            MsgBox("Error al consultar las incidencias del documento: " & ex.Message, MsgBoxStyle.Critical)
            Return
        End Try
        If incidencias Is Nothing OrElse incidencias.Length = 0 Then
            MsgBox("No existen incidencias para este documento")
            Return
        End If
        For Each incidencia As WSEDIV2Control.Incidencias In incidencias
            texto.AppendLine(incidencia.FEMISION & "  " & incidencia.NUSUARIO & " (" & incidencia.EMISOR & "): " & incidencia.DESCRIPCION & " " & incidencia.DESCINC)
        Next
        Using frm As New documentoTexto
            frm.Init(TryCast(pObjDocumento, WSEDIV2ControlEJB.ClsDocumento), "Incidencias del documento", True)
            frm.txtTexto.Text = texto.ToString
            frm.txtTexto.ReadOnly = True
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>Gives back pValor, or "" in place of Nothing (a field the server left empty).</summary>
    Public Function validaNulosDeClase(ByVal pValor As Object) As Object
        If pValor Is Nothing OrElse IsDBNull(pValor) Then Return ""
        Return pValor
    End Function

    ''' <summary>
    ''' True for the customs documents with an entry and an exit (the kinds whose screens carry a
    ''' movement type): an exit can be generated from their entry.
    ''' </summary>
    Public Function validaSiesDocumentoAduanaFlujoComplejo(ByVal pstrTipoDocumento As String) As Boolean
        Select Case Val(pstrTipoDocumento)
            Case enumTipoDocumento.EntradaEquipoComputo, enumTipoDocumento.EntradaSalidaEquipo, enumTipoDocumento.Avituallamiento, _
                 enumTipoDocumento.MermasYDesperdicios, enumTipoDocumento.Sellos, enumTipoDocumento.SuministroCombustible, enumTipoDocumento.ContenedoresVacios
                Return True
        End Select
        Return False
    End Function

    ''' <summary>True for the other customs documents, which are one request with no entry or exit.</summary>
    Public Function validaSiesDocumentoAduanaFlujoSencillo(ByVal pstrTipoDocumento As String) As Boolean
        Select Case Val(pstrTipoDocumento)
            Case enumTipoDocumento.Etiquetados, enumTipoDocumento.Traspaleo, enumTipoDocumento.CambioConsiganacion, enumTipoDocumento.TomaMuestras, _
                 enumTipoDocumento.RevisionEquipaje, enumTipoDocumento.EmbarqueyDesembarque, enumTipoDocumento.DespachoLugarDistinto
                Return True
        End Select
        Return False
    End Function

    ''' <summary>A warning for the user, with the program's name as its title.</summary>
    Public Sub muestraMensajeWarning(ByVal pstrMensaje As String)
        MessageBox.Show(pstrMensaje, "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

#End Region

#Region "Archivos"

    Public Function existeArchivo(ByVal pstrArchivo As String) As Boolean
        Return System.IO.File.Exists(pstrArchivo)
    End Function

    ''' <summary>The name after the last folder separator, "C:\a\b.pdf" gives "b.pdf".</summary>
    Public Function obtenerNombreDeArchivo(ByVal pstrArchivo As String) As String
        Dim intPosicion As Integer = Math.Max(InStrRev(pstrArchivo, "\"), InStrRev(pstrArchivo, "/"))
        Return Mid(pstrArchivo, intPosicion + 1)
    End Function

    Public Function esTamañoDeArchivoValido(ByVal pstrArchivo As String) As Boolean
        Return New System.IO.FileInfo(pstrArchivo).Length <= TAMANO_MAXIMO_DE_ARCHIVO
    End Function

    ''' <summary>Lets go of the handles a viewer left open on the file, so it can be moved or deleted.</summary>
    Public Sub liberarProcesos(ByVal pstrArchivo As String)
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>The day of the year, the extension of the SAM M3 files.</summary>
    Public Function obtenerDiaJuliano() As Integer
        Return Date.Today.DayOfYear
    End Function

    ''' <summary>A date as the services take it in their filters: "dd/MM/yyyy", and " HH:mm" with pblnConHora.</summary>
    Public Function fechaAString(ByVal pFecha As Date, ByVal pblnConHora As Boolean) As String
        Return pFecha.ToString(If(pblnConHora, "dd/MM/yyyy HH:mm", "dd/MM/yyyy"), System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Deletes a file: "1" when it is gone, "0" when it could not be deleted.</summary>
    Public Function BorrarArchivo(ByVal pstrArchivo As String) As String
        Try
            System.IO.File.Delete(pstrArchivo)
            Return "1"
        Catch ex As Exception
            Return "0"
        End Try
    End Function

    ''' <summary>Downloads an attachment to PAR_DIRECTORIOROOT\ANEXOS and returns where it is.</summary>
    Public Function obtenerDocumentoDeWs(ByVal pstrNidArchivo As String, ByVal pstrNombre As String) As String
        Dim strDirectorio As String = PAR_DIRECTORIOROOT & "\ANEXOS"
        Dim strArchivo As String = strDirectorio & "\" & obtenerNombreDeArchivo(pstrNombre)
        Dim contenido As Byte() = WS_WSEDIV2ControlEJB.ObtieneAnexos(CLng(pstrNidArchivo), "")
        If contenido Is Nothing Then Return ""
        System.IO.Directory.CreateDirectory(strDirectorio)
        System.IO.File.WriteAllBytes(strArchivo, contenido)
        Return strArchivo
    End Function

    ''' <summary>
    ''' Shows a file in the text window: a local text ("L", pblnEsContenidoPlano), a local document
    ''' in the browser, or an attachment of the server through the files viewer ("E").
    ''' </summary>
    Public Sub mostrarContenidoDeArchivo(ByVal pForma As Form, ByVal pObjDocumento As Object, ByVal pstrArchivo As String, ByVal pstrTitulo As String, ByVal pblnEsContenidoPlano As Boolean, ByVal pstrTipoConsulta As String, ByVal pstrIdArchivo As String)
        Dim frm As New documentoTexto
        frm.Init(TryCast(pObjDocumento, WSEDIV2ControlEJB.ClsDocumento), pstrTitulo, pblnEsContenidoPlano, pstrArchivo, pstrTipoConsulta, pstrIdArchivo)
        If Not frm.gblnHuboError Then frm.ShowDialog(pForma)
        frm.Dispose()
    End Sub

#End Region

#Region "Catalogos y configuracion"

    ''' <summary>
    ''' Opens the catalog picker on the catalog and gives back the values of the row the user
    ''' chooses (an empty collection when he closes it). With pblnMostrar False and a single row,
    ''' that row is chosen without showing the picker.
    ''' </summary>
    Public Function busquedaEnCatalogo(ByVal pstrCatalogo As String, Optional ByVal pstrOrigen As String = "", Optional ByVal pstrFiltroID As String = "", Optional ByVal pstrFiltroID2 As String = "", _
                                       Optional ByVal pstrTipoDS As String = "", Optional ByVal pstrTipoConsulta As String = "", Optional ByVal pstrParentID As String = "", Optional ByVal pobjFiltro As Object = Nothing, _
                                       Optional ByVal pblnMostrar As Boolean = False, Optional ByVal pForma As Form = Nothing) As Collection
        Using frm As New ConsultaSeleccion
            frm.Init(pstrCatalogo, pstrOrigen, pstrFiltroID, pstrFiltroID2, pstrTipoDS, pstrTipoConsulta, pstrParentID, pobjFiltro)
            If Not pblnMostrar AndAlso frm.gintNumRegistros = 1 Then
                frm.seleccionaRegistro()
            Else
                frm.ShowDialog(pForma)
            End If
            Return frm.gcolValoresDeRetorno
        End Using
    End Function

    ''' <summary>
    ''' Writes the document's data to ORIGINAL\pstrArchivoOriginal and opens the signing window on
    ''' it. True when the document was signed, checked and stored; pstrResultado gets the
    ''' fingerprint of the signed file.
    ''' </summary>
    Public Function mostrarProcesoDeFirma(ByVal pDatos As DataSet, ByVal pstrArchivoOriginal As String, ByVal pstrArchivoFirmado As String, _
                                          ByVal pForma As Form, ByVal pstrNidDocumento As String, Optional ByRef pstrResultado As String = "", _
                                          Optional ByVal pTipoDocumento As Object = Nothing, Optional ByVal pblnGuardarEnBD As Boolean = True) As Boolean
        Dim docto As New WSEDIV2ControlEJB.ClsDocumento
        docto.nid = pstrNidDocumento
        docto.codigo_de_documento = obtenerNombreDeArchivo(pstrArchivoOriginal).Replace(".xml", "")
        System.IO.Directory.CreateDirectory(Application.StartupPath & "\ORIGINAL")
        System.IO.Directory.CreateDirectory(Application.StartupPath & "\FIRMADO")
        If pDatos IsNot Nothing Then pDatos.WriteXml(Application.StartupPath & "\ORIGINAL\" & docto.codigo_de_documento & ".xml")
        Using frm As New firmaGenerarFirma(TryCast(pForma, DefaultForm), docto)
            frm.ShowDialog(pForma)
            pstrResultado = frm.gstrHuellaDigital
            Return frm.gblnEsTodoCorrecto
        End Using
    End Function

    ''' <summary>
    ''' The value of pstrColumna in the first row of pstrTabla of a configuration file
    ''' (DS_configuracion: configuracion.xml, DS_configuracionLocal: configuracionLocal.xml) whose
    ''' first column is pstrLlave, or of its first row when pstrLlave is "".
    ''' </summary>
    Public Function obtenerInformacionPorTag(ByVal pstrDataSet As String, ByVal pstrTabla As String, ByVal pstrColumna As String, ByVal pstrLlave As String) As String
        Dim ds As DataSet
        Dim strArchivo As String
        Try
            If pstrDataSet.Equals("DS_configuracionLocal") Then
                ds = New DS_configuracionLocal
                strArchivo = "\configuracionLocal.xml"
            Else
                ds = New DS_configuracion
                strArchivo = "\configuracion.xml"
            End If
            ds.ReadXml(Application.StartupPath & strArchivo, XmlReadMode.IgnoreSchema)
            For Each renglon As DataRow In ds.Tables(pstrTabla).Rows
                If pstrLlave = "" OrElse renglon(0).ToString.Equals(pstrLlave) Then Return renglon(pstrColumna).ToString
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>The address of a service or page of configuracion.xml (wsurl) by its name: VISOR, CFD ...</summary>
    Public Function buscarWsURL(ByVal pstrNombre As String) As String
        Dim ds As New DS_configuracion
        Try
            ds.ReadXml(Application.StartupPath & "\configuracion.xml", XmlReadMode.IgnoreSchema)
            For Each renglon As DS_configuracion.wsurlRow In ds.wsurl.Rows
                If renglon.nombre.Equals(pstrNombre) Then Return renglon.url
            Next
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>The name (second column) of the row of a table of catalogos.xml whose key is pNid.</summary>
    Public Function obtenerNombrePorNid(ByVal pstrCatalogo As String, ByVal pNid As Object) As String
        Dim ds As New Catalogos
        Try
            ds.ReadXml(Application.StartupPath & "\catalogos.xml", XmlReadMode.IgnoreSchema)
            If ds.Tables.Contains(pstrCatalogo) Then
                For Each renglon As DataRow In ds.Tables(pstrCatalogo).Rows
                    If renglon(0).ToString.Equals(CStr(pNid)) Then Return renglon(1).ToString
                Next
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>The customs agent of the catalog with the patent, or Nothing (the host passes its own copy of the catalog set).</summary>
    Public Function buscarAgenteAduanal(ByVal pCatalogos As DataSet, ByVal pstrPatente As String) As DataRow
        For Each renglon As DataRow In pCatalogos.Tables("AGENTE_ADUANAL").Rows
            If renglon("AG_ADUANAL").ToString.Trim.Equals(pstrPatente.Trim) Then Return renglon
        Next
        Return Nothing
    End Function

    ''' <summary>The description (DESC_EMBALAJE) of a packaging of the catalog, "" when it is not there.</summary>
    Public Function buscarEmbalaje(ByVal pCatalogos As DataSet, ByVal pstrEmbalaje As String) As String
        Dim renglon As Collection = buscarRenglon(pCatalogos, "EMBALAJES", pstrEmbalaje, "EMBALAJE")
        Return If(renglon Is Nothing, "", CStr(renglon(2)))
    End Function

    ''' <summary>The name (NOM_PAIS) of the country of a port of the catalog, "" when either is not there.</summary>
    Public Function buscarPais(ByVal pCatalogos As DataSet, ByVal pstrPuerto As String) As String
        Dim puerto As Collection = buscarRenglon(pCatalogos, "PUERTOS", pstrPuerto, "PUERTO")
        Dim pais As Collection = If(puerto Is Nothing, Nothing, buscarRenglon(pCatalogos, "PAISES", CStr(puerto(3)), "PAIS"))
        Return If(pais Is Nothing, "", CStr(pais(2)))
    End Function

    ''' <summary>The shipping line whose pstrCampo is pstrValor: its values in column order (1 the key, 2 the name), or Nothing.</summary>
    Public Function buscarNaviera(ByVal pCatalogos As DataSet, ByVal pstrValor As String, ByVal pstrCampo As String) As Collection
        Return buscarRenglon(pCatalogos, "NAVIERAS", pstrValor, pstrCampo)
    End Function

    ''' <summary>The berth whose pstrCampo is pstrValor: its values in column order (1 the key, 2 the name), or Nothing.</summary>
    Public Function buscarMuelle(ByVal pCatalogos As DataSet, ByVal pstrValor As String, ByVal pstrCampo As String) As Collection
        Return buscarRenglon(pCatalogos, "MUELLES", pstrValor, pstrCampo)
    End Function

    ''' <summary>The stevedore company whose pstrCampo is pstrValor: its values in column order (1 the key, 2 the name), or Nothing.</summary>
    Public Function buscarManiobrista(ByVal pCatalogos As DataSet, ByVal pstrValor As String, ByVal pstrCampo As String) As Collection
        Return buscarRenglon(pCatalogos, "EMP_MANIOBRISTAS", pstrValor, pstrCampo)
    End Function

    ''' <summary>The values, in column order, of the first row of the table whose pstrCampo is pstrValor, or Nothing.</summary>
    Private Function buscarRenglon(ByVal pCatalogos As DataSet, ByVal pstrTabla As String, ByVal pstrValor As String, ByVal pstrCampo As String) As Collection
        If pCatalogos Is Nothing OrElse Not pCatalogos.Tables.Contains(pstrTabla) Then Return Nothing
        For Each renglon As DataRow In pCatalogos.Tables(pstrTabla).Rows
            If renglon(pstrCampo).ToString.Trim = If(pstrValor, "").Trim Then
                Dim valores As New Collection
                For Each valor As Object In renglon.ItemArray
                    valores.Add(valor.ToString)
                Next
                Return valores
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Writes configuracion.xml beside the program with the service addresses of this library's settings.</summary>
    Public Sub crearConfiguracion()
        Dim ds As New DS_configuracion
        ds.wsurl.AddwsurlRow(My.Settings.MdlGeneralesEX_WSEDIV2Control_EdiControl, "CONTROL", "I")
        ds.wsurl.AddwsurlRow(My.Settings.MdlGeneralesEX_WSEDIV2ControlEJB_EdiSessionEJBControlWebServiceService, "CONTROLEJB", "I")
        ds.wsurl.AddwsurlRow(My.Settings.MdlGeneralesEX_WSEDIV2Catalogos_EdiCatalogos, "CATALOGOS", "I")
        ds.wsurl.AddwsurlRow(My.Settings.MdlGeneralesEX_WSEDIV2CatalogosEJB_EdiSessionCatalogosWebServiceService, "CATALOGOSEJB", "I")
        ds.wsurl.AddwsurlRow(My.Settings.MdlGenerales_WSOperacionBuques_OperacionBuquesServiceService, "OPERACIONBUQUES", "I")
        ds.AcceptChanges()
        ds.WriteXml(Application.StartupPath & "\configuracion.xml")
    End Sub

    ''' <summary>Writes an empty configuracionLocal.xml beside the program: no desktop at start (none is chosen yet), signing on.</summary>
    Public Sub crearConfiguracionLocal()
        Dim ds As New DS_configuracionLocal
        ds.opcionesdesktop.AddopcionesdesktopRow("0", "1", "0")
        ds.AcceptChanges()
        ds.WriteXml(Application.StartupPath & "\configuracionLocal.xml")
    End Sub

#End Region

End Module
