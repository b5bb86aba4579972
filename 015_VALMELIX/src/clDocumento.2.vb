' Loads one document's data from a web service and performs workflow actions on it: signing,
' rejecting and self-assigning. consultar builds a search filter from the instance fields and
' queries recent documents first, falling back to a general query. It copies the first returned
' record into the fields, passing each value through DesEncriptado, then adjusts the state
' depending on whether the flow company is the logged-in user's company. firmar and rechazar call
' ControlDeFlujos, and autoasignar calls Autoasignaciones, each with the document's nid. All of
' them turn the service's string codes into a Boolean result plus a text in _mensajes.
Imports Infragistics.Win.UltraWinGrid
Imports System.Web.Services.Protocols
Imports Infragistics.Win

Partial Public Class clDocumento


    ''' <summary>
    ''' Returns True only when the service returned at least one record and the first one was loaded
    ''' into the fields. An empty array or a failed call returns False, and a failure leaves its
    ''' message in _mensajes.
    ''' </summary>
    Public Function consultar() As Boolean

        Dim IDoc() As WSEDIV2ControlEJB.ClsDocumentoConsulta = Nothing

        Dim Objfiltro As New WSEDIV2ControlEJB.ClsDocumentoConsultaFiltro

        Dim UsuarioReciente As New WSEDIV2Control.ValidaUsuario

        Dim LstrSubMensaje As String

        Dim lbooRetorno As Boolean
        Dim lbooConsulta As Boolean

        lbooRetorno = False
        lbooConsulta = False
        LstrSubMensaje = ""
        'Consulta a documentos

        Objfiltro.codigo = ""
        Objfiltro.estado = ""
        Objfiltro.tipoDocumento = ""

        Objfiltro.codigo = _codigo
        Objfiltro.tipoDocumento = _tipodocumento

        Objfiltro.administrador = "1"
        Objfiltro.buque = ""
        Objfiltro.creacionInicio = ""
        Objfiltro.creacionFin = ""
        Objfiltro.empresaEmisora = _nidempresa

        ' A Nothing _empresaconsulta falls back to the validated user's company. An empty string
        ' is sent as it is.
        If _empresaconsulta Is Nothing Then
            Objfiltro.empresaConsulta = PAR_ValidaUsuario.nidempresa
        Else
            Objfiltro.empresaConsulta = _empresaconsulta
        End If

        Objfiltro.estado = ""
        Objfiltro.etaFin = ""
        Objfiltro.etaInicio = ""
        Objfiltro.evento = "C"
        Objfiltro.filtroAvanzado = "0"
        Objfiltro.folioEntradaFin = ""
        Objfiltro.folioEntradaInicio = ""
        Objfiltro.nombreBuque = ""
        Objfiltro.viaje = ""
        Objfiltro.rfcCliente_solicitud = ""
        Objfiltro.foliosDeposito_solicitud = ""
        Objfiltro.contendores_solicitud = ""
        'FIN DE LOS FILTROS DE BUSQUEDA DE BUQUES

        'DATOS DE USUARIO QUE CONSULTA 
        'NID DEL USUARIO QUE CONSULTA 'TIC-392
        UsuarioReciente = PAR_DatosUsuario

        Dim ii As Integer
        Dim jj As Integer
        ' The first pass queries with event "R". The second pass, with event "C", runs only when
        ' the first pass returned Nothing, an empty array or threw.
        For ii = 1 To 2
            If ii = 1 Then
                Objfiltro.evento = "R" 'Documentos recientes
            Else
                Objfiltro.evento = "C"
            End If
            'Consulta 
            For jj = 1 To 1

                Try

                    ' If the second call throws, IDoc keeps the result of the first pass. The code
                    ' below may then load the first pass's records.
                    IDoc = WS_WSEDIV2ControlEJB.ObtieneDocumentos(Objfiltro, PAR_ClsValidaUsuario, "")

                    If IDoc Is Nothing Then
                        Exit For
                    Else
                        If IDoc.Length = 0 Then
                            lbooConsulta = False
                        Else
                            lbooConsulta = True
                        End If
                    End If

                    Exit For


                Catch ex As Exception
                    _mensajes = ex.Message
                End Try

            Next

            ' lbooConsulta is True only for a non-empty array, so an empty result still falls
            ' through to the "C" pass.
            If lbooConsulta Then
                Exit For
            End If

        Next

        ' An empty array skips the loop and the method returns False.
        If Not IDoc Is Nothing Then
            For ii = 0 To IDoc.Length - 1

                ' Every value is decoded with the same LstrSubMensaje buffer. Any text it holds
                ' after one call is passed into the next call and is never checked here.
                _nid = DesEncriptado(IDoc(ii).nid, LstrSubMensaje)
                _asunto = ""
                _fechacreacion = DesEncriptado(IDoc(ii).fecha_Creacion, LstrSubMensaje)
                _codigo = DesEncriptado(IDoc(ii).codigo, LstrSubMensaje)
                _estadodoc = DesEncriptado(IDoc(ii).nid_Estado_Proceso, LstrSubMensaje)
                _nidusuario = DesEncriptado(IDoc(ii).nidusuario, LstrSubMensaje)
                _nidempresa = DesEncriptado(IDoc(ii).nidempresa, LstrSubMensaje)
                _tipodocumento = DesEncriptado(IDoc(ii).tipodocumento, LstrSubMensaje)
                _descripcion = ""

                _nombre_tipodocumento = DesEncriptado(IDoc(ii).nombre_Tipo_Documento, LstrSubMensaje)
                _nombre_empresa = DesEncriptado(IDoc(ii).nombre_Empresa, LstrSubMensaje)
                _nombre_usuario = DesEncriptado(IDoc(ii).nombre_Usuario, LstrSubMensaje)
                _nombre_estadodoc = DesEncriptado(IDoc(ii).nombre_Estado_Doc, LstrSubMensaje)
                _nombre_empresa_estado = DesEncriptado(IDoc(ii).nombre_Empresa_Estado, LstrSubMensaje)


                _nidempresa_proceso = DesEncriptado(IDoc(ii).nid_Empresa_Flujo, LstrSubMensaje)
                _nidestado_proceso = DesEncriptado(IDoc(ii).nid_Estado_Proceso, LstrSubMensaje)

                ' A Nothing assignee field leaves _nidautoasignado at its earlier value. This
                ' matters for the check on "" further down.
                If Not IDoc(ii).nid_Autoasignado Is Nothing Then
                    If IDoc(ii).nid_Autoasignado.Length = 0 Then
                        _nidautoasignado = ""
                    Else
                        _nidautoasignado = DesEncriptado(IDoc(ii).nid_Autoasignado, LstrSubMensaje)
                    End If
                End If

                If Not IDoc(ii).nombre_Autoasignado Is Nothing Then
                    If IDoc(ii).nombre_Autoasignado.Length = 0 Then
                        _nombre_autoasignado = ""
                    Else
                        _nombre_autoasignado = DesEncriptado(IDoc(ii).nombre_Autoasignado, LstrSubMensaje)

                    End If
                End If

                'portuaria
                _nidempresadestino = ""
                ' Compares the decoded flow company with the logged-in user's company. Only
                ' documents with _estadodoc = 2 are changed in either branch.
                Select Case _nidempresa_proceso
                    Case Is = PAR_DatosUsuario.nidempresa
                        If _estadodoc = 2 Then
                            ' For types accepted by validaTipoDocumentosAnd, ownership is moved to
                            ' the logged-in user.
                            If validaTipoDocumentosAnd() Then
                                _nidempresa = PAR_DatosUsuario.nidempresa
                                _nidusuario = PAR_DatosUsuario.nidusuario
                            End If
                            ' If nobody has taken the document, state 104 ("En revisión") is
                            ' shown.
                            If _nidautoasignado = "" Then
                                _nidestado_proceso = 104 'En revisión
                            End If
                        End If

                    Case Is <> PAR_DatosUsuario.nidempresa
                        'solicitudes
                        If _estadodoc = 2 Then
                            ' A state-2 document whose flow belongs to another company is
                            ' relabelled 102, "En proceso siguiente".
                            _nidestado_proceso = 102
                            _nombre_estadodoc = "En proceso siguiente"
                        End If

                End Select

                lbooRetorno = True
                ' Only the first record is ever loaded. Any further records are ignored.
                Exit For
            Next
        End If

        consultar = lbooRetorno

    End Function

    ''' <summary>
    ''' Returns True when _tipodocumento is none of the ten codes 7, 9, 11, 12, 13, 14, 15, 16, 17
    ''' and 18. For example, "3" gives True and "12" gives False. The comparison is on strings, so "
    ''' 7" would also give True.
    ''' </summary>
    Private Function validaTipoDocumentosAnd() As Boolean
        Dim lbooRetorno As Boolean
        Try

            If _tipodocumento <> "7" And _tipodocumento <> "11" And _tipodocumento <> "14" And _tipodocumento <> "15" And _tipodocumento <> "18" And _tipodocumento <> "12" _
                And _tipodocumento <> "9" And _tipodocumento <> "17" And _
                _tipodocumento <> "16" And _tipodocumento <> "13" Then 'solo suministro combustible
                'se pidio no firmar suministro de combustible
                'contenedores vacios
                lbooRetorno = True

            Else
                lbooRetorno = False
            End If

        Catch ex As Exception
            ' On an exception a message box is shown and the method returns False, the default
            ' value of lbooRetorno.
            MessageBox.Show("ERROR FUNCION validaTipoDocumentosAnd - Clase Cldocumentos")
        End Try
        Return lbooRetorno
    End Function


    'aprobar
    Public Function firmar(Optional ByVal pNidEmpresa As String = "", Optional ByVal pNidUsuario As String = "") As Boolean
        'colocar documentos 3
        Dim lbooRetorno As Boolean
        Dim ii As Integer
        Dim lstrResultado As String = ""
        lbooRetorno = False

        ' A single-pass loop, used only so that Exit For can end early.
        For ii = 1 To 1

            Try
                ' Empty arguments fall back to the document's own nidempresa and nidusuario.
                If pNidEmpresa = "" Then
                    pNidEmpresa = nidempresa
                End If
                If pNidUsuario = "" Then
                    pNidUsuario = nidusuario
                End If

                ' When validaTipoDocumentosOr is True, the logged-in user's company and user are
                ' sent and the arguments are ignored. The two empty strings select signing,
                ' whereas rechazar passes "1" and a reason.
                If validaTipoDocumentosOr() Then
                    lstrResultado = WS_WSEDIV2Control.ControlDeFlujos(PAR_DatosUsuario.nidempresa, PAR_DatosUsuario.nidusuario, nid, "", "")
                Else
                    lstrResultado = WS_WSEDIV2Control.ControlDeFlujos(pNidEmpresa, pNidUsuario, nid, "", "")
                End If



                ' Code "1" means signed, "2" means no permission and "3" means a service error.
                ' Any other value leaves _mensajes unchanged at this point.
                Select Case lstrResultado
                    Case Is = "1"
                        lbooRetorno = True
                        _mensajes = "Proceso Exitoso!, documento Firmado"

                    Case Is = "2"
                        _mensajes = "No cuenta con Permisos para efectuar el Proceso"


                    Case Is = "3"
                        _mensajes = "Error al realizar proceso"

                End Select

                'si contiene una flujos
                If IsNumeric(lstrResultado) Then
                    'si es el documento 3 (por revisar)

                    If tipodocumento = 3 And CInt(lstrResultado) > 3 Then
                        lbooRetorno = True
                        _mensajes = lstrResultado
                    End If

                    Exit For
                End If
                ' "X" is the only value treated as a connection error. Other non-numeric replies
                ' return False and leave the previous message in place.
                If lstrResultado = "X" Then
                    _mensajes = "Error de proceso, verifique su conecxión de internet"
                End If

            Catch ex As Exception
                _mensajes = ex.Message
            End Try

        Next
        firmar = lbooRetorno
    End Function
    'rechazar
    Public Function rechazar(ByVal pstrMotivo As String) As Boolean
        ' Sends the reject flag "1" with the reason pstrMotivo. The credentials are chosen by
        ' validaTipoDocumentosOr in the same way as in firmar, but with no override parameters.
        Dim lbooRetorno As Boolean
        Dim ii As Integer
        Dim lstrResultado As String = ""
        lbooRetorno = False

        For ii = 1 To 1

            Try
                If validaTipoDocumentosOr() Then
                    lstrResultado = WS_WSEDIV2Control.ControlDeFlujos(PAR_DatosUsuario.nidempresa, PAR_DatosUsuario.nidusuario, nid, "1", pstrMotivo)
                Else
                    lstrResultado = WS_WSEDIV2Control.ControlDeFlujos(nidempresa, nidusuario, nid, "1", pstrMotivo)
                End If

                Select Case lstrResultado
                    Case Is = "1"
                        lbooRetorno = True
                        ' On success the local state is reset to 1 without querying the service
                        ' again, so the object's state matches the reject without calling
                        ' consultar.
                        _estadodoc = 1
                        _nidestado_proceso = 1
                        _mensajes = "Proceso Exitoso!, documento Rechazado"

                    Case Is = "2"
                        _mensajes = "No cuenta con Permisos para efectuar el Proceso"


                    Case Is = "3"
                        _mensajes = "Error al realizar proceso"

                End Select
                ' Because the loop runs only once, this exit and the "X" check below only decide
                ' whether the connection message is written.
                If lstrResultado <> "X" Then
                    Exit For
                End If

                If lstrResultado = "X" Then
                    _mensajes = "Error de proceso, verifique su conecxión de internet"

                End If

            Catch ex As Exception
                _mensajes = ex.Message
            End Try

        Next
        rechazar = lbooRetorno
    End Function

    ''' <summary>
    ''' Asks the service to assign the document to a user. The credentials are chosen as in firmar.
    ''' "1" means success and "0" means failure. Any other reply returns False and leaves _mensajes
    ''' unchanged.
    ''' </summary>
    Public Function autoasignar(Optional ByVal pNidEmpresa As String = "", Optional ByVal pNidUsuario As String = "") As Boolean
        'colocar documentos 3
        Dim lbooRetorno As Boolean
        Dim ii As Integer
        Dim lstrResultado As String = ""
        lbooRetorno = False

        For ii = 1 To 1

            Try
                If pNidEmpresa = "" Then
                    pNidEmpresa = nidempresa
                End If
                If pNidUsuario = "" Then
                    pNidUsuario = nidusuario
                End If

                If validaTipoDocumentosOr() Then
                    lstrResultado = WS_WSEDIV2Control.Autoasignaciones(PAR_DatosUsuario.nidempresa, PAR_DatosUsuario.nidusuario, nid)
                Else
                    lstrResultado = WS_WSEDIV2Control.Autoasignaciones(pNidEmpresa, pNidUsuario, nid)
                End If

                Select Case lstrResultado
                    Case Is = "1"
                        lbooRetorno = True
                        ' The assignee is set locally only on success, so later consultar checks
                        ' on _nidautoasignado see the new owner.
                        _nombre_autoasignado = PAR_DatosUsuario.NUsuario
                        ' The assignee id and name both come from the logged-in user.
                        _nidautoasignado = PAR_DatosUsuario.nidusuario
                        _mensajes = "Proceso Exitoso!, documento Asignado a " & _nombre_autoasignado
                    Case Is = "0"
                        ' The fixed code "clDocumento(4)" lets users tell this failure apart from
                        ' others when reporting it.
                        _mensajes = "Error al realizar proceso" & vbCrLf & "Código: clDocumento(4)"
                End Select

                ' Leaves after the first attempt, whatever the result.
                Exit For
            Catch ex As Exception
                ' Exceptions are not rethrown. The caller gets False and the exception text in
                ' _mensajes.
                _mensajes = ex.Message
            End Try

        Next
        autoasignar = lbooRetorno
    End Function

End Class
