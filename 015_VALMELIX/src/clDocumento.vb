' Holds one document header as string properties and moves it to and from two web service proxies,
' WS_WSEDIV2Control and WS_WSEDIV2ControlEJB. The numeric code in tipodocumento picks which
' service operation each call uses. obtenerCodigoDeDocumento asks for a new header and copies the
' returned fields onto this instance. generarDocumento and actualizarDocumento convert a caller's
' object and send it with an insert or update flag, and obtenerDocumento queries by nid and
' converts the reply back. Failures are caught and reported through the read-only mensajes text
' rather than thrown, so callers must set tipodocumento (and nid for queries) first and read
' mensajes afterwards.
Partial Public Class clDocumento
    ''' <summary>
    ''' Document identifier; obtenerDocumento uses it as the query key and, as text, as the input to
    ''' the per-document cipher.
    ''' </summary>
    Private _nid As String
    Private _asunto As String
    Private _fechacreacion As String
    Private _codigo As String
    Private _estadodoc As String
    Private _nidusuario As String
    Private _nidempresa As String
    ''' <summary>
    ''' Numeric type code kept as text. validaTipoDocumentosOr compares it as an exact string, but
    ''' the send and query methods convert it with CDbl, so "07" matches code 7 there and fails the
    ''' string check here.
    ''' </summary>
    Private _tipodocumento As String
    Private _descripcion As String
    Private _nombre_tipodocumento As String
    Private _nombre_empresa As String
    Private _nombre_usuario As String
    Private _nombre_estadodoc As String
    Private _nombre_empresa_estado As String
    Private _nidempresa_proceso As String
    Private _nidestado_proceso As String
    Private _nidautoasignado As String
    Private _nombre_autoasignado As String
    Private _nidempresadestino As String
    ''' <summary>
    ''' Last status or error text, written only inside this class. It is not cleared when a call
    ''' starts, so a successful generarDocumento leaves whatever message an earlier call stored.
    ''' </summary>
    Private _mensajes As String
    Private _nidrolusuario As String
    Private _nombre_rol_usuario As String
    Private _empresaconsulta As String

    Public Property empresaconsulta() As String
        Get
            Return _empresaconsulta
        End Get
        Set(ByVal value As String)
            _empresaconsulta = value
        End Set
    End Property

    Public Property nombre_rol_usuario() As String
        Get
            Return _nombre_rol_usuario
        End Get
        Set(ByVal value As String)
            _nombre_rol_usuario = value
        End Set
    End Property
    Public Property nidrolusuario() As String
        Get
            Return _nidrolusuario
        End Get
        Set(ByVal value As String)
            _nidrolusuario = value
        End Set
    End Property


    Public Property nid() As String
        Get
            Return _nid
        End Get
        Set(ByVal value As String)
            _nid = value
        End Set
    End Property

    Public Property asunto() As String
        Get
            Return _asunto
        End Get
        Set(ByVal value As String)
            _asunto = value
        End Set
    End Property

    Public Property fechacreacion() As String
        Get
            Return _fechacreacion
        End Get
        Set(ByVal value As String)
            _fechacreacion = value
        End Set
    End Property

    Public Property codigo() As String
        Get
            Return _codigo
        End Get
        Set(ByVal value As String)
            _codigo = value
        End Set
    End Property

    Public Property estadodoc() As String
        Get
            Return _estadodoc
        End Get
        Set(ByVal value As String)
            _estadodoc = value
        End Set
    End Property

    Public Property nidusuario() As String
        Get
            Return _nidusuario
        End Get
        Set(ByVal value As String)
            _nidusuario = value
        End Set
    End Property

    Public Property nidempresa() As String
        Get
            Return _nidempresa
        End Get
        Set(ByVal value As String)
            _nidempresa = value
        End Set
    End Property

    Public Property tipodocumento() As String
        Get
            Return _tipodocumento
        End Get
        Set(ByVal value As String)
            _tipodocumento = value
        End Set
    End Property

    Public Property descripcion() As String
        Get
            Return _descripcion
        End Get
        Set(ByVal value As String)
            _descripcion = value
        End Set
    End Property

    Public Property nombre_tipodocumento() As String
        Get
            Return _nombre_tipodocumento
        End Get
        Set(ByVal value As String)
            _nombre_tipodocumento = value
        End Set
    End Property

    Public Property nombre_empresa() As String
        Get
            Return _nombre_empresa
        End Get
        Set(ByVal value As String)
            _nombre_empresa = value
        End Set
    End Property

    Public Property nombre_usuario() As String
        Get
            Return _nombre_usuario
        End Get
        Set(ByVal value As String)
            _nombre_usuario = value
        End Set
    End Property

    Public Property nombre_estadodoc() As String
        Get
            Return _nombre_estadodoc
        End Get
        Set(ByVal value As String)
            _nombre_estadodoc = value
        End Set
    End Property

    Public Property nombre_empresa_estado() As String
        Get
            Return _nombre_empresa_estado
        End Get
        Set(ByVal value As String)
            _nombre_empresa_estado = value
        End Set
    End Property

    Public Property nidempresa_proceso() As String
        Get
            Return _nidempresa_proceso
        End Get
        Set(ByVal value As String)
            _nidempresa_proceso = value
        End Set
    End Property
    Public Property nidestado_proceso() As String
        Get
            Return _nidestado_proceso
        End Get
        Set(ByVal value As String)
            _nidestado_proceso = value
        End Set
    End Property
    Public Property nidautoasignado() As String
        Get
            Return _nidautoasignado
        End Get
        Set(ByVal value As String)
            _nidautoasignado = value
        End Set
    End Property
    Public Property nombre_autoasignado() As String
        Get
            Return _nombre_autoasignado
        End Get
        Set(ByVal value As String)
            _nombre_autoasignado = value
        End Set
    End Property

    Public Property nidempresadestino() As String
        Get
            Return _nidempresadestino
        End Get
        Set(ByVal value As String)
            _nidempresadestino = value
        End Set
    End Property

    Public ReadOnly Property mensajes() As String
        Get
            Return _mensajes
        End Get
    End Property

    ''' <summary>
    ''' Requests a new document header from the service, copies its fields onto this instance and
    ''' returns its codigo, or "" when the call throws or returns Nothing.
    ''' </summary>
    Function obtenerCodigoDeDocumento() As String
        Dim intI As Integer
        Dim prstCodigo As String
        ' The instance made here is replaced by the service reply; the catch sets it to Nothing so
        ' a failed call copies no fields below.
        Dim objEncabezadoDocumento As New WSEDIV2Control.Documentos
        prstCodigo = ""
        ' The loop makes exactly one attempt at the header request.
        For intI = 1 To 1 'SOLO SE EJECUTA UNA SOLA VEZ
            Try
                ' For the ten type codes accepted by validaTipoDocumentosOr, company and user come
                ' from the logged-in PAR_DatosUsuario; for any other code they come from this
                ' object. Example: tipodocumento "11" sends PAR_DatosUsuario.nidempresa, while "5"
                ' sends Me.nidempresa.
                If validaTipoDocumentosOr() Then
                    objEncabezadoDocumento = WS_WSEDIV2Control.EncabezadoDocumento(Me.tipodocumento,
                                                PAR_DatosUsuario.nidempresa, PAR_DatosUsuario.nidusuario, Me.nidempresadestino)
                Else
                    objEncabezadoDocumento = WS_WSEDIV2Control.EncabezadoDocumento(Me.tipodocumento,
                                                Me.nidempresa, Me.nidusuario, Me.nidempresadestino)
                End If
                If objEncabezadoDocumento IsNot Nothing Then
                    Exit For
                End If
            Catch ex As Exception
                ' Any exception, for example from the network call, lands here; the header is
                ' cleared so the copy block is skipped and "" is returned.
                _mensajes = "Error al crear el Documento, verifique su conecxión de internet" & vbNewLine & _
                            "Código:clDocumento(3)"
                prstCodigo = ""
                objEncabezadoDocumento = Nothing
            End Try
        Next intI
        ' A Nothing reply without an exception also skips the copy and returns "", but leaves
        ' _mensajes unchanged.
        If Not objEncabezadoDocumento Is Nothing Then
            prstCodigo = objEncabezadoDocumento.codigo

            Me.nid = objEncabezadoDocumento.nid
            Me.fechacreacion = objEncabezadoDocumento.fechacreacion
            Me.codigo = objEncabezadoDocumento.codigo
            ' estadodoc receives the process state id, the same value that nidestado_proceso gets
            ' a few lines later.
            Me.estadodoc = objEncabezadoDocumento.nidestado_proceso
            Me.nidusuario = objEncabezadoDocumento.nidusuario
            Me.nidempresa = objEncabezadoDocumento.nidempresa
            Me.tipodocumento = objEncabezadoDocumento.tipodocumento
            Me.nombre_tipodocumento = objEncabezadoDocumento.nombre_tipodocumento
            Me.nombre_empresa = objEncabezadoDocumento.nombre_empresa
            Me.nombre_usuario = objEncabezadoDocumento.nombre_usuario
            Me.nombre_estadodoc = objEncabezadoDocumento.nombre_estadodoc
            Me.nombre_empresa_estado = objEncabezadoDocumento.nombre_empresa_estado
            Me.nidempresa_proceso = objEncabezadoDocumento.nidempresa_proceso
            Me.nidestado_proceso = objEncabezadoDocumento.nidestado_proceso
            Me.nidautoasignado = objEncabezadoDocumento.nidautoasignado
            Me.nombre_autoasignado = objEncabezadoDocumento.nombre_autoasignado
        End If
        Return prstCodigo
    End Function

    ''' <summary>
    ''' Returns True only when _tipodocumento is exactly one of the strings "7", "9" or "11" through
    ''' "18". A Nothing or empty code compares unequal to every entry, and the empty catch leaves
    ''' blnR at its default False.
    ''' </summary>
    Private Function validaTipoDocumentosOr() As Boolean
        Dim blnR As Boolean
        Try
            If _tipodocumento = CStr(7) Or _tipodocumento = CStr(11) Or
                _tipodocumento = CStr(14) Or _tipodocumento = CStr(15) Or
                _tipodocumento = CStr(18) Or _tipodocumento = CStr(12) Or
                _tipodocumento = CStr(9) Or _tipodocumento = CStr(17) Or
                _tipodocumento = CStr(16) Or _tipodocumento = CStr(13) Then
                blnR = True
            Else
                blnR = False
            End If
        Catch ex As Exception

        End Try
        Return blnR
    End Function
    ''' <summary>
    ''' Builds the credential object from the logged-in user's company and user ids. Both paths
    ''' return the instance created at the top, so the result is never Nothing; if reading
    ''' PAR_DatosUsuario throws, the fields assigned before the failure are kept.
    ''' </summary>
    Private Function crearObjetoValidausuario() As WSEDIV2ControlEJB.ClsValidaUsuario
        Dim objValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario
        Try
            objValidaUsuario.nidusuario = Mod_valmelix.PAR_DatosUsuario.nidusuario
            objValidaUsuario.nidempresa = Mod_valmelix.PAR_DatosUsuario.nidempresa
            Return objValidaUsuario
        Catch ex As Exception
            Return objValidaUsuario
        End Try
    End Function
    ''' <summary>
    ''' Inserts a document: converts pobjDocumento with conversionObjetoAEdiDocumento, sends it with
    ''' flag "I" to the operation matching tipodocumento, and returns the raw service reply. A
    ''' numeric reply means success. A code with no branch, such as 6, sends nothing and returns "".
    ''' </summary>
    Function generarDocumento(ByVal pobjDocumento As Object) As String
        Dim intI As Integer
        Dim objDocumento As Object
        Dim _ClsValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario 'SE CARGAN LOS PARAMETROS DE VALIDACION
        Dim prstTransaccion As String = ""
        Dim _objcifrado As New WSEDIV2ControlEJB.ClsCifrado
        Dim _identcifradodocumento As String

        _identcifradodocumento = ""
        Try
            ' Credentials are built before conversion; the Else branch below can only run if
            ' crearObjetoValidausuario returned Nothing.
            _ClsValidaUsuario = crearObjetoValidausuario()
            If _ClsValidaUsuario IsNot Nothing Then
                ' A conversion failure skips the send entirely and is reported by the outer catch
                ' as a conversion error with code (2).
                objDocumento = Me.conversionObjetoAEdiDocumento(pobjDocumento)
                For intI = 1 To 1 ' SOLO SE ENVIA UNA VEZ
                    Try
                        ' The default cipher is derived from an empty identifier and is used by
                        ' the type 7 branch; the multi-type branch replaces it with one keyed on
                        ' the document id.
                        _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, _identcifradodocumento)

                        ' CDbl throws on non-numeric text. For example, tipodocumento "" raises an
                        ' exception here, which the inner catch reports as the connection message
                        ' with code (1).
                        If CDbl(Me.tipodocumento) = 5 Then 'Solicitud de Carga
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2Control.ModificacionAlaProgramacionDocumento _
                                    (Me.nidempresa, Me.nidusuario, objDocumento, "I")

                        ElseIf CDbl(Me.tipodocumento) = 3 Then ' aviso de arribo
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.AvisoArriboDocumento _
                                            (Me.nidempresa, Me.nidusuario, objDocumento, "I")

                        ElseIf CDbl(Me.tipodocumento) = 4 Then ' sam m3
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2Control.SamM3Documento _
                                    (Me.nidempresa, Me.nidusuario, objDocumento, "I")

                        ElseIf CDbl(Me.tipodocumento) = 8 Then 'Incidencia de pago
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2Control.IncidenciaPagoDocumento _
                                    (Me.nidempresa, Me.nidusuario, objDocumento, "I")

                        ElseIf CDbl(Me.tipodocumento) = 7 Then 'PLANEACION
                            ' The planning and multi-type operations authenticate with the
                            ' credential and cipher objects; the other operations take company and
                            ' user ids directly.
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.PlaneacionDocumento _
                                    (objDocumento, "I", _ClsValidaUsuario, _objcifrado)

                        ElseIf CDbl(Me.tipodocumento) = 10 Then 'Solicitud Multiple
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.SolicitudMultipleDocumento _
                                    (Me.nidempresa, Me.nidusuario, objDocumento, "I")

                        ElseIf CDbl(Me.tipodocumento) = 11 Or CDbl(Me.tipodocumento) = 9 Or
                            CDbl(Me.tipodocumento) = 12 Or CDbl(Me.tipodocumento) = 14 Or
                            CDbl(Me.tipodocumento) = 15 Or CDbl(Me.tipodocumento) = 18 Or
                            CDbl(Me.tipodocumento) = 17 Or CDbl(Me.tipodocumento) = 13 Or
                            CDbl(Me.tipodocumento) = 16 Then 'VALIDACION O TIPOS

                            ' objDocumento is typed Object, so niddocumento is resolved at run
                            ' time and the converted object must expose it, otherwise the inner
                            ' catch reports a connection error.
                            _identcifradodocumento = objDocumento.niddocumento.ToString()
                            _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, _identcifradodocumento)
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(objDocumento, "I", _ClsValidaUsuario, _objcifrado)
                        ElseIf CDbl(Me.tipodocumento) = 19 Then
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.FormatoUnicoDocumento _
                                    (Me.nidempresa, Me.nidusuario, objDocumento, "I")
                        End If

                        ' A reply of "1234" passes IsNumeric and ends the attempt without touching
                        ' _mensajes. A reply containing "insert" in any case sets the generation
                        ' error. Any other text, including "", is returned with no message set.
                        If IsNumeric(prstTransaccion) Then
                            Exit For
                        Else
                            ' InStr is 1-based and returns 0 when the text is absent, so any
                            ' positive result means the word was found.
                            If InStr(prstTransaccion.ToUpper, "INSERT", CompareMethod.Text) > 0 Then
                                _mensajes = "Error en la generación del documento" & vbNewLine & _
                                        "Código:clDocumento(1)"
                                Exit For
                            End If
                        End If

                    Catch ex As Exception
                        ' Also catches CDbl failures and late-bound member errors, not only
                        ' network faults.
                        _mensajes = "Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & _
                                    "Código:clDocumento(1)"
                    End Try
                Next intI
            Else
                ' Reached only if crearObjetoValidausuario returns Nothing.
                _mensajes = "Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & _
                        "Código:clDocumento(1)"
            End If
        Catch ex As Exception
            _mensajes = "Error en conversion de objetos" & vbNewLine & _
                         "Código:clDocumento(2)"
        End Try

        Return prstTransaccion
    End Function
    ''' <summary>
    ''' Same dispatch as generarDocumento, but it sends pstrTransaccion (default "U") and records a
    ''' message on every outcome: "Documento actualizado" for a numeric reply, an error otherwise.
    ''' It returns the raw reply.
    ''' </summary>
    Function actualizarDocumento(ByVal pobjDocumento As Object,
                                 Optional ByVal pstrTransaccion As String = "U") As String
        Dim intI As Integer
        Dim objDocumento As Object
        Dim _ClsValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario 'SE CARGAN LOS PARAMETROS DE VALIDACION
        Dim prstTransaccion As String = ""
        Dim _objcifrado As New WSEDIV2ControlEJB.ClsCifrado
        Dim _identcifradodocumento As String
        _identcifradodocumento = ""
        Try
            _ClsValidaUsuario = crearObjetoValidausuario()
            If _ClsValidaUsuario IsNot Nothing Then
                objDocumento = Me.conversionObjetoAEdiDocumento(pobjDocumento)
                For intI = 1 To 1 ' SOLO SE ENVIA UNA VEZ
                    Try
                        ' As in generarDocumento, the empty-identifier cipher only reaches the
                        ' type 7 operation.
                        _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, _identcifradodocumento)
                        If CDbl(Me.tipodocumento) = 5 Then
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2Control.ModificacionAlaProgramacionDocumento _
                            (Me.nidempresa, Me.nidusuario, objDocumento, pstrTransaccion)
                        ElseIf CDbl(Me.tipodocumento) = 3 Then
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.AvisoArriboDocumento _
                                        (Me.nidempresa, Me.nidusuario, objDocumento, pstrTransaccion)

                        ElseIf CDbl(Me.tipodocumento) = 4 Then
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2Control.SamM3Documento _
                                    (Me.nidempresa, Me.nidusuario, objDocumento, pstrTransaccion)

                        ElseIf CDbl(Me.tipodocumento) = 8 Then
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2Control.IncidenciaPagoDocumento _
                            (Me.nidempresa, Me.nidusuario, objDocumento, pstrTransaccion)
                        ElseIf CDbl(Me.tipodocumento) = 7 Then
                            ' Type 7 forwards pstrTransaccion, so a caller can pass "I" through
                            ' this method.
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.PlaneacionDocumento _
                            (objDocumento, pstrTransaccion, _ClsValidaUsuario, _objcifrado)
                        ElseIf CDbl(Me.tipodocumento) = 10 Then
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.SolicitudMultipleDocumento _
                            (Me.nidempresa, Me.nidusuario, objDocumento, pstrTransaccion)
                        ElseIf CDbl(Me.tipodocumento) = 11 Or CDbl(Me.tipodocumento) = 9 Or
                            CDbl(Me.tipodocumento) = 12 Or CDbl(Me.tipodocumento) = 14 Or
                            CDbl(Me.tipodocumento) = 15 Or CDbl(Me.tipodocumento) = 18 Or
                            CDbl(Me.tipodocumento) = 17 Or CDbl(Me.tipodocumento) = 13 Or
                            CDbl(Me.tipodocumento) = 16 Then
                            _identcifradodocumento = objDocumento.niddocumento.ToString()
                            _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, _identcifradodocumento)
                            ' This branch sends the literal "U" whatever pstrTransaccion holds, so
                            ' an "I" passed by the caller does not reach the multi-type operation.
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(objDocumento, "U", _ClsValidaUsuario, _objcifrado)
                        ElseIf CDbl(Me.tipodocumento) = 19 Then
                            prstTransaccion = Mod_valmelix.WS_WSEDIV2ControlEJB.FormatoUnicoDocumento _
                            (Me.nidempresa, Me.nidusuario, objDocumento, pstrTransaccion)
                        End If

                        ' Unlike generarDocumento, any non-numeric reply, including the "" left by
                        ' an unmatched type code, sets the error message.
                        If IsNumeric(prstTransaccion) Then
                            _mensajes = "Documento actualizado"
                            Exit For
                        Else
                            _mensajes = "Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & _
                                        "Código:clDocumento(2)"
                        End If
                    Catch ex As Exception
                        _mensajes = "Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & _
                                    "Código:clDocumento(2)"
                    End Try
                Next intI
            Else
                _mensajes = "Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & _
                            "Código:clDocumento(2)"
            End If
        Catch ex As Exception
            _mensajes = "Error en conversion de objetos" & vbNewLine & _
                        "Código:clDocumento(2)"
        End Try
        Return prstTransaccion
    End Function
    ''' <summary>
    ''' Fetches the document identified by nid from the operation that matches tipodocumento. For
    ''' some types it also fetches the shared document record into objtmp, then converts both with
    ''' conversionEdiDocumentoAClase. It returns Nothing when the query throws or the service
    ''' returns Nothing.
    ''' </summary>
    Function obtenerDocumento() As Object
        Dim intI As Integer
        Dim clsPlaneacionEspecial As New WSEDIV2ControlEJB.ClsPlaneacion 'NUEVO WS
        ' These start as plain Objects. objtmp stays a plain Object for types 5, 7, 8, 10 and the
        ' multi-type group, so the conversion receives it unfilled for those types.
        Dim objDocumentoEdi As Object = New Object
        Dim _ClsValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario 'SE CARGAN LOS PARAMETROS DE VALIDACION
        Dim objDocumento As Object = New Object
        Dim _objcifrado As New WSEDIV2ControlEJB.ClsCifrado
        Dim _identcifradodocumento As String = ""
        Dim objtmp As Object = New Object
        ' Built outside the Try; the credential comes from PAR_DatosUsuario, not from this
        ' object's nidusuario or nidempresa.
        _ClsValidaUsuario = crearObjetoValidausuario()

        clsPlaneacionEspecial.nid = Me.nid
        For intI = 1 To 1 ' SOLO SE ENVIA UNA VEZ
            Try

                ' The default cipher from an empty identifier is what the type 7 query receives;
                ' branches that call DocumentoConsulta replace it with one keyed on nid.
                _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, _identcifradodocumento)
                If CDbl(Me.tipodocumento) = 5 Then 'Solicitud de Carga
                    objDocumentoEdi = New WSEDIV2Control.ModProgramacion

                    ' The instance created on the line above is replaced by the service reply.
                    objDocumentoEdi = Mod_valmelix.WS_WSEDIV2Control.ModificacionAlaProgramacionConsulta _
                    (Me.nidempresa, Me.nidusuario, Me.nid)

                    objDocumento = New clModProgramacion

                ElseIf CDbl(Me.tipodocumento) = 3 Then ' aviso de arribo
                    objDocumentoEdi = New WSEDIV2ControlEJB.ClsAvisoArribo

                    objDocumentoEdi = Mod_valmelix.WS_WSEDIV2ControlEJB.AvisoArriboConsulta _
                   (Me.nidempresa, Me.nidusuario, Me.nid)
                    objtmp = New WSEDIV2ControlEJB.ClsDocumento
                    ' The shared-record query needs a cipher built from this document's nid, so it
                    ' is rebuilt before each DocumentoConsulta call.
                    _identcifradodocumento = (Me.nid).ToString
                    _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, _identcifradodocumento)
                    ' objtmp carries the shared document record into conversionEdiDocumentoAClase
                    ' next to the type-specific reply.
                    objtmp = WS_WSEDIV2ControlEJB.DocumentoConsulta(Me.nid, _ClsValidaUsuario, _objcifrado) 'se agregan los parametros para actualizar el estado de documento de tablas conjuntas
                    objDocumento = New clAvisoDeArribo

                ElseIf CDbl(Me.tipodocumento) = 4 Then ' sam m3
                    objDocumentoEdi = New WSEDIV2Control.SamM3

                    objDocumentoEdi = Mod_valmelix.WS_WSEDIV2Control.SamM3Consulta _
                    (Me.nidempresa, Me.nidusuario, Me.nid)
                    objtmp = New WSEDIV2ControlEJB.ClsDocumento
                    _identcifradodocumento = (Me.nid).ToString
                    _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, _identcifradodocumento)
                    objtmp = WS_WSEDIV2ControlEJB.DocumentoConsulta(Me.nid, _ClsValidaUsuario, _objcifrado) 'se agregan los parametros para actualizar el estado de documento de tablas conjuntas
                    objDocumento = New clSamM3

                ElseIf CDbl(Me.tipodocumento) = 8 Then 'Incidencia de pago
                    objDocumentoEdi = New WSEDIV2Control.IncidenciaPago

                    objDocumentoEdi = Mod_valmelix.WS_WSEDIV2Control.IncidenciaPagoConsulta _
                    (Me.nidempresa, Me.nidusuario, Me.nid)
                    objDocumento = New clIntensionPago

                ElseIf CDbl(Me.tipodocumento) = 7 Then 'PLANEACION

                    objDocumentoEdi = New WSEDIV2ControlEJB.ClsPlaneacion

                    objDocumentoEdi = WS_WSEDIV2ControlEJB.PlaneacionConsulta _
                    (Me.nid, _ClsValidaUsuario, _objcifrado)
                    objDocumento = New WSEDIV2ControlEJB.ClsPlaneacion


                ElseIf CDbl(Me.tipodocumento) = 10 Then 'Solicitud Multiple
                    objDocumentoEdi = New WSEDIV2ControlEJB.ClsSolMultiple

                    objDocumentoEdi = Mod_valmelix.WS_WSEDIV2ControlEJB.SolicitudMultipleConsulta _
                    (Me.nidempresa, Me.nidusuario, Me.nid)
                    objDocumento = New clSolMultiple

                ElseIf CDbl(Me.tipodocumento) = 11 Or CDbl(Me.tipodocumento) = 9 Or
                    CDbl(Me.tipodocumento) = 12 Or CDbl(Me.tipodocumento) = 14 Or
                    CDbl(Me.tipodocumento) = 15 Or CDbl(Me.tipodocumento) = 18 Or
                    CDbl(Me.tipodocumento) = 17 Or CDbl(Me.tipodocumento) = 13 Or
                    CDbl(Me.tipodocumento) = 16 Then 'MULTIPLES

                    objDocumentoEdi = New WSEDIV2ControlEJB.ClsDocumento
                    _identcifradodocumento = (Me.nid).ToString
                    _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, _identcifradodocumento)
                    ' For the multi-type codes the shared record itself is the main result, so it
                    ' goes into objDocumentoEdi and objtmp stays unfilled.
                    objDocumentoEdi = WS_WSEDIV2ControlEJB.DocumentoConsulta(Me.nid, _ClsValidaUsuario, _objcifrado) 'se agregan los parametros para actualizar el estado de documento de tablas conjuntas
                    objDocumento = New WSEDIV2ControlEJB.ClsDocumento
                ElseIf CDbl(Me.tipodocumento) = 19 Then
                    objDocumentoEdi = New WSEDIV2ControlEJB.ClsFormatoUnico
                    objDocumentoEdi = Mod_valmelix.WS_WSEDIV2ControlEJB.FormatoUnicoConsulta _
                    (Me.nidempresa, Me.nidusuario, Me.nid)

                    ' The shared record is fetched only when the unique-format query found a
                    ' document; on Nothing, the method returns Nothing below.
                    If objDocumentoEdi IsNot Nothing Then
                        objtmp = New WSEDIV2ControlEJB.ClsDocumento
                        _identcifradodocumento = (Me.nid).ToString
                        _objcifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, _identcifradodocumento)
                        objtmp = WS_WSEDIV2ControlEJB.DocumentoConsulta(Me.nid, _ClsValidaUsuario, _objcifrado) 'se agregan los parametros para actualizar el estado de documento de tablas conjuntas
                        objDocumento = New clFormatoUnico
                    End If

                End If
                ' A non-null reply ends the single attempt; a Nothing reply falls through the same
                ' way, since the loop runs once.
                If Not objDocumentoEdi Is Nothing Then
                    Exit For
                End If

            Catch ex As Exception
                ' Clearing the reply makes the method return Nothing; the message is set only on
                ' an exception, not on a plain Nothing reply.
                objDocumentoEdi = Nothing
                _mensajes = "Error en generacion de documento, verifique su conexión de internet"
            End Try

        Next intI

        ' For an unmatched type code such as 6, objDocumentoEdi is still the plain Object from its
        ' declaration, so it is non-null and is passed to the conversion as is.
        If Not objDocumentoEdi Is Nothing Then
            objDocumento = Me.conversionEdiDocumentoAClase(objDocumentoEdi, objtmp) ' Se agrega el campo de objtmp(Documento), al cual se le pasan los campos heredados para insertar y actualizar contenedor
        Else
            objDocumento = Nothing
        End If

        Return objDocumento
    End Function

End Class
