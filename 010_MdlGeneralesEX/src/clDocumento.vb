' Handles a document record kept on the WSEDIV2Control and WSEDIV2ControlEJB services: it fetches
' a header, inserts or updates the document body, moves the document through its flow (sign,
' reject, self-assign) and uploads attachments. Each call reads inherited fields such as
' tipodocumento, nid, nidempresa and nidusuario. obtenerCodigoDeDocumento fills these from the
' server reply, so most later calls need nid already set. For the types in validaTipoDocumentosOr,
' the session's company and user are sent in place of the object's own. Failures mostly leave a
' text in mensajes and return "" or False; a few show a message box. Option Compare Text makes
' every string = and <> here case-insensitive.
Option Compare Text
Option Explicit On
Imports MdlGeneralesEX.WSEDIV2Control
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Public Class clDocumento1
    Inherits inDocumento
    ''' <summary>
    ''' Asks the service for a new document header and returns its codigo, or "" if the call fails
    ''' or returns Nothing. The loop runs once, so Exit For only skips the rest of that single pass.
    ''' </summary>
    Public Function obtenerCodigoDeDocumento() As String
        Dim objDocument As New MdlGeneralesEX.WSEDIV2Control.Documentos

        Dim resultado As String = ""
        For i As Integer = 1 To 1
            Try
                ' For the types in validaTipoDocumentosOr, the session ids from PAR_ValidaUsuario
                ' are sent; otherwise the object's own nidempresa and nidusuario are sent. The
                ' destination company is sent in both cases.
                If validaTipoDocumentosOr() Then
                    objDocument = WS_WSEDIV2Control.EncabezadoDocumento(tipodocumento, PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario, nidempresadestino)
                Else
                    objDocument = WS_WSEDIV2Control.EncabezadoDocumento(tipodocumento, nidempresa, nidusuario, nidempresadestino)
                End If
                If objDocument IsNot Nothing Then Exit For
            Catch ex As Exception
                mensajes = "Error al crear el Documento, verifique su conecxión de internet" & vbCrLf & "Código:clDocumento(3)"
                resultado = ""
                objDocument = Nothing
            End Try
        Next
        ' Copies the header onto this object and overwrites nidempresa, nidusuario and
        ' tipodocumento with the server's values. Both estadodoc and nidestado_proceso come from
        ' the reply's nidestado_proceso.
        If objDocument IsNot Nothing Then
            resultado = objDocument.codigo
            nid = objDocument.nid
            fechacreacion = objDocument.fechacreacion
            codigo = objDocument.codigo
            estadodoc = objDocument.nidestado_proceso
            nidusuario = objDocument.nidusuario
            nidempresa = objDocument.nidempresa
            tipodocumento = objDocument.tipodocumento
            nombre_tipodocumento = objDocument.nombre_tipodocumento
            nombre_empresa = objDocument.nombre_empresa
            nombre_usuario = objDocument.nombre_usuario
            nombre_estadodoc = objDocument.nombre_estadodoc
            nombre_empresa_estado = objDocument.nombre_empresa_estado
            nidempresa_proceso = objDocument.nidempresa_proceso
            nidestado_proceso = objDocument.nidestado_proceso
            nidautoasignado = objDocument.nidautoasignado
            nombre_autoasignado = objDocument.nombre_autoasignado
        End If
        Return resultado
    End Function
    ''' <summary>
    ''' Returns True when tipodocumento matches any of the ten listed types. Each type is compared
    ''' as the enum member converted with CStr, and case is ignored under Option Compare Text. If
    ''' anything throws, the empty catch falls off the end and the function returns its default,
    ''' False.
    ''' </summary>
    Private Function validaTipoDocumentosOr() As Boolean
        Try
            If tipodocumento = CStr(enumTipoDocumento.PlaneacionDeBuques) Or tipodocumento = CStr(enumTipoDocumento.EntradaEquipoComputo) Or tipodocumento = CStr(enumTipoDocumento.Avituallamiento) Or tipodocumento = CStr(enumTipoDocumento.CambioConsiganacion) Or tipodocumento = CStr(enumTipoDocumento.EmbarqueyDesembarque) _
            Or tipodocumento = CStr(enumTipoDocumento.EntradaSalidaEquipo) Or tipodocumento = CStr(enumTipoDocumento.Etiquetados) Or tipodocumento = CStr(enumTipoDocumento.RevisionEquipaje) Or tipodocumento = CStr(enumTipoDocumento.TomaMuestras) Or tipodocumento = CStr(enumTipoDocumento.Traspaleo) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Builds the credential object from the session ids in PAR_ValidaUsuario. Both paths return
    ''' the same new object, so a failure part-way still returns an object with whatever was already
    ''' assigned.
    ''' </summary>
    Public Shared Function crearObjetoValidausuario() As MdlGeneralesEX.WSEDIV2ControlEJB.ClsValidaUsuario
        Dim objValidaUsuario As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsValidaUsuario
        Try
            objValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
            objValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            Return objValidaUsuario
        Catch ex As Exception
            Return objValidaUsuario
        End Try
    End Function
    ''' <summary>
    ''' Inserts the document body ("I") through the service method that matches tipodocumento and
    ''' returns the raw reply. A numeric reply counts as success. A type that matches no branch
    ''' leaves resultado as "" and returns that.
    ''' </summary>
    Public Function generarDocumento(ByVal pobjDocumento As Object) As String
        Dim objDocumento As Object = pobjDocumento
        Dim objValidaUsuario As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsValidaUsuario
        Dim resultado As String = ""
        Dim objCifrado As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsCifrado
        Dim cifrado As String = ""
        Try
            objValidaUsuario = crearObjetoValidausuario()
            If objValidaUsuario IsNot Nothing Then
                For i As Integer = 1 To 1
                    Try
                        ' Builds a default token from CifradoDocumentoPlaneacion with an empty
                        ' cifrado. The planning branch sends this token; the customs-type branch
                        ' below replaces it.
                        objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, cifrado)
                        If tipodocumento = enumTipoDocumento.ModProgramacion Then
                            resultado = WS_WSEDIV2Control.ModificacionAlaProgramacionDocumento(nidempresa, nidusuario, objDocumento, "I")
                        ElseIf tipodocumento = enumTipoDocumento.AvisoDeArribo Then
                            resultado = WS_WSEDIV2Control.AvisoArriboDocumento(nidempresa, nidusuario, objDocumento, "I")
                        ElseIf tipodocumento = enumTipoDocumento.SamM3 Then
                            resultado = WS_WSEDIV2Control.SamM3Documento(nidempresa, nidusuario, objDocumento, "I")
                        ElseIf tipodocumento = enumTipoDocumento.IntensionDePago Then
                            resultado = WS_WSEDIV2Control.IncidenciaPagoDocumento(nidempresa, nidusuario, objDocumento, "I")
                        ElseIf tipodocumento = enumTipoDocumento.PlaneacionDeBuques Then
                            resultado = WS_WSEDIV2ControlEJB.PlaneacionDocumento(objDocumento, "I", objValidaUsuario, objCifrado)
                        ElseIf tipodocumento = enumTipoDocumento.SolicitudMultiple Then
                            resultado = WS_WSEDIV2ControlEJB.SolicitudMultipleDocumento(nidempresa, nidusuario, objDocumento, "I")
                        ElseIf tipodocumento = enumTipoDocumento.EntradaEquipoComputo Or tipodocumento = enumTipoDocumento.Etiquetados Or tipodocumento = enumTipoDocumento.EntradaSalidaEquipo Or tipodocumento = enumTipoDocumento.Avituallamiento Or _
                      tipodocumento = enumTipoDocumento.CambioConsiganacion Or tipodocumento = enumTipoDocumento.EmbarqueyDesembarque Or tipodocumento = enumTipoDocumento.RevisionEquipaje Or tipodocumento = enumTipoDocumento.Traspaleo Or _
                      tipodocumento = enumTipoDocumento.TomaMuestras Then
                            ' For these nine types, the token is built from the document's own
                            ' niddocumento. pobjDocumento is late-bound as Object, so it must
                            ' expose that member at run time or the catch below sets the
                            ' connection message.
                            cifrado = objDocumento.niddocumento.ToString
                            objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, cifrado)
                            resultado = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(objDocumento, "I", objValidaUsuario, objCifrado)
                        ElseIf tipodocumento = enumTipoDocumento.FormatoUnicoDeAccesoAlPuerto Then
                            resultado = WS_WSEDIV2ControlEJB.FormatoUnicoDocumento(nidempresa, nidusuario, objDocumento, "I")
                        End If
                        ' A non-numeric reply sets a message only when it contains INSERT. Any
                        ' other text is returned as is, and mensajes keeps its earlier value.
                        If IsNumeric(resultado) Then
                            Exit For
                        Else
                            If InStr(resultado.ToUpper, "INSERT", CompareMethod.Text) > 0 Then
                                mensajes = "Error en la generación del documento" & vbCrLf & "Código:clDocumento(1)"
                            End If
                        End If
                    Catch ex As Exception
                        mensajes = "Error en actualizacion de documento, verifique su conecxión de internet" & vbCrLf & "Código:clDocumento(1)"
                    End Try
                Next
            Else
                mensajes = "Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbCrLf & "Código:clDocumento(1)"
            End If
        Catch ex As Exception
            mensajes = "Error en conversion de objetos" & vbCrLf & "Código:clDocumento(2)"
        End Try
        Return resultado
    End Function
    ''' <summary>
    ''' Sends the first element of documentoAduanaMultiple as an update ("U") through
    ''' AduanaMultipleDocumento, with a token derived from nid, so nid must already be set. Returns
    ''' the raw reply, or "" on an exception.
    ''' </summary>
    Public Function actualizarDocumento(ByVal pobjDocumento As MdlGeneralesEX.WSEDIV2ControlEJB.ClsDocumento, _
                                        Optional ByVal pstrTransaccion As String = "U") As String
        Dim objValidaUsuario As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsValidaUsuario
        Dim resultado As String = ""
        Dim objCifrado As New MdlGeneralesEX.WSEDIV2ControlEJB.ClsCifrado
        Dim cifrado As String = ""
        Try
            objValidaUsuario = crearObjetoValidausuario()
            If objValidaUsuario IsNot Nothing Then
                For i As Integer = 1 To 1
                    Try
                        cifrado = nid.ToString
                        objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, cifrado)
                        resultado = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(pobjDocumento.documentoAduanaMultiple(0), "U", objValidaUsuario, objCifrado)
                    Catch ex As Exception
                        mensajes = "Error en actualizacion de documento, verifique su conecxión de internet" & vbCrLf & "Código:clDocumento(2)"
                    End Try
                Next
            Else
                mensajes = "Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbCrLf & "Código:clDocumento(2)"
            End If
        Catch ex As Exception
            mensajes = "Error en conversion de objetos" & vbCrLf & "Código:clDocumento(2)"
        End Try
        Return resultado
    End Function
    ''' <summary>
    ''' Returns True only when tipodocumento is none of the ten types checked by
    ''' validaTipoDocumentosOr. On an exception it shows a message box and returns the default,
    ''' False.
    ''' </summary>
    Private Function validaTipoDocumentosAnd() As Boolean
        Try
            If tipodocumento <> CStr(enumTipoDocumento.PlaneacionDeBuques) And tipodocumento <> CStr(enumTipoDocumento.EntradaEquipoComputo) And tipodocumento <> CStr(enumTipoDocumento.Avituallamiento) And tipodocumento <> CStr(enumTipoDocumento.CambioConsiganacion) And tipodocumento <> CStr(enumTipoDocumento.EmbarqueyDesembarque) _
         And tipodocumento <> CStr(enumTipoDocumento.EntradaSalidaEquipo) And tipodocumento <> CStr(enumTipoDocumento.Etiquetados) And tipodocumento <> CStr(enumTipoDocumento.RevisionEquipaje) And tipodocumento <> CStr(enumTipoDocumento.TomaMuestras) And tipodocumento <> CStr(enumTipoDocumento.Traspaleo) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox("ERROR FUNCION validaTipoDocumentosAnd - Clase Cldocumentos")
        End Try
    End Function
    ''' <summary>
    ''' Calls ControlDeFlujos for document nid with an empty action and an empty reason. Empty
    ''' parameters fall back to the object's own ids. For the types in validaTipoDocumentosOr, the
    ''' PAR_DatosUsuario ids are sent and the parameters are ignored.
    ''' </summary>
    Public Function firmar(Optional ByVal pNidEmpresa As String = "", Optional ByVal pNidUsuario As String = "") As Boolean
        Dim resultado As String = ""
        firmar = False
        For i As Integer = 1 To 1
            Try
                If pNidEmpresa = "" Then pNidEmpresa = nidempresa
                If pNidUsuario = "" Then pNidUsuario = nidusuario
                If validaTipoDocumentosOr() Then
                    resultado = WS_WSEDIV2Control.ControlDeFlujos(PAR_DatosUsuario.nidempresa, PAR_DatosUsuario.nidusuario, nid, "", "")
                Else
                    resultado = WS_WSEDIV2Control.ControlDeFlujos(pNidEmpresa, pNidUsuario, nid, "", "")
                End If
                ' Reply codes: "1" is success, "2" is no permission and "3" is a process error.
                ' For example, a reply of "2" returns False with the permission message.
                Select Case resultado
                    Case "1"
                        firmar = True
                        mensajes = "Proceso Exitoso!, documento Firmado"
                    Case "2"
                        mensajes = "No cuenta con Permisos para efectuar el Proceso"
                    Case "3"
                        mensajes = "Error al realizar proceso"
                End Select
                If IsNumeric(resultado) Then
                    ' For AvisoDeArribo, a numeric reply above 3 also counts as success, and the
                    ' number itself becomes mensajes. For example, a reply of "7" returns True
                    ' with mensajes "7". CInt is reached only after IsNumeric has passed.
                    If tipodocumento = enumTipoDocumento.AvisoDeArribo And CInt(resultado) > 3 Then
                        firmar = True
                        mensajes = resultado
                    End If
                    Exit For
                Else
                    ' A non-numeric "X" sets the connection message. Any other text leaves
                    ' mensajes unchanged and the function returns False.
                    If resultado = "X" Then mensajes = "Error de proceso, verifique su conecxión de internet"
                End If
            Catch ex As Exception
                mensajes = ex.Message
            End Try
        Next
    End Function
    ''' <summary>
    ''' Makes the same flow call as firmar, but with action "1" and the given reason. On success it
    ''' sets estadodoc and nidestado_proceso to Rechazado locally, so the object shows the rejection
    ''' without reloading the header.
    ''' </summary>
    Public Function rechazar(ByVal pstrMotivo As String) As Boolean
        Dim resultado As String = ""
        rechazar = False
        For i As Integer = 1 To 1
            Try
                If validaTipoDocumentosOr() Then
                    resultado = WS_WSEDIV2Control.ControlDeFlujos(PAR_DatosUsuario.nidempresa, PAR_DatosUsuario.nidusuario, nid, "1", pstrMotivo)
                Else
                    resultado = WS_WSEDIV2Control.ControlDeFlujos(nidempresa, nidusuario, nid, "1", pstrMotivo)
                End If
                Select Case resultado
                    Case "1"
                        rechazar = True
                        estadodoc = enumEstadoDeDocumento.Rechazado
                        nidestado_proceso = enumEstadoDeDocumento.Rechazado

                        mensajes = "Proceso Exitoso!, documento Rechazado"
                    Case "2"
                        mensajes = "No cuenta con Permisos para efectuar el Proceso"
                    Case "3"
                        mensajes = "Error al realizar proceso"
                End Select
                If resultado <> "X" Then Exit For
                ' Reached only when the reply is "X". Replies other than "1", "2", "3" or "X"
                ' return False and leave mensajes unchanged.
                If resultado = "X" Then mensajes = "Error de proceso, verifique su conecxión de internet"
            Catch ex As Exception
                mensajes = ex.Message
            End Try
        Next
    End Function
    ''' <summary>
    ''' A reply of "1" assigns the document to the session user, name and id. A reply of "0" is a
    ''' failure, and any other reply returns False with no message.
    ''' </summary>
    Public Function autoasignar(Optional ByVal pNidEmpresa As String = "", Optional ByVal pNidUsuario As String = "") As Boolean
        Dim resultado As String = ""
        autoasignar = False
        For i As Integer = 1 To 1
            Try
                If pNidEmpresa = "" Then pNidEmpresa = nidempresa
                If pNidUsuario = "" Then pNidUsuario = nidusuario
                ' For the listed types, the session ids in PAR_ValidaUsuario are sent and both
                ' parameters are ignored.
                If validaTipoDocumentosOr() Then
                    resultado = WS_WSEDIV2Control.Autoasignaciones(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario, nid)
                Else
                    resultado = WS_WSEDIV2Control.Autoasignaciones(pNidEmpresa, pNidUsuario, nid)
                End If
                If resultado = "1" Then
                    autoasignar = True
                    ' The assignee's name comes from PAR_DatosUsuario and the id from
                    ' PAR_ValidaUsuario, so both session objects must be populated.
                    nombre_autoasignado = PAR_DatosUsuario.NUsuario
                    nidautoasignado = PAR_ValidaUsuario.nidusuario
                    mensajes = "Proceso Exitoso!, documento Asignado a " & nombre_autoasignado
                    Exit For
                ElseIf resultado = "0" Then
                    mensajes = "Error al realizar proceso" & vbCrLf & "Código: clDocumento(4)"
                    Exit For
                End If
            Catch ex As Exception
                mensajes = ex.Message
            End Try
        Next
    End Function
    ''' <summary>
    ''' Uploads a file as an attachment ("A") of document nid, with a token derived from nid and an
    ''' optional description. pEstado "N" treats pstrArchivo as a path; any other value treats it as
    ''' a file name under PAR_DIRECTORIOROOT\ANEXOS.
    ''' </summary>
    Public Function almacenarArchivo(ByVal pstrArchivo As String, ByVal pEstado As String, Optional ByVal pDescripcion As String = "") As Boolean
        Dim resultado() As Byte = Nothing
        Dim archivo() As Byte = Nothing
        Dim archivoBorrar As String = ""
        Dim niddocumento As String = ""
        almacenarArchivo = False
        Dim pstrNombreArchivo As String = ""
        Try
            ' For example, pEstado "N" with an unreadable C:\x\a.pdf retries
            ' PAR_DIRECTORIOROOT\ANEXOS\a.pdf. If that read also fails, the error reaches the
            ' outer catch, shows a message box and returns False. With other pEstado values, a
            ' failed read is swallowed, archivo stays Nothing, and the function returns False with
            ' no message.
            If pEstado = "N" Then
                Try
                    archivo = System.IO.File.ReadAllBytes(pstrArchivo)
                Catch
                    pstrArchivo = PAR_DIRECTORIOROOT & "\ANEXOS\" & mdlGenerales.obtenerNombreDeArchivo(pstrArchivo)
                    archivo = System.IO.File.ReadAllBytes(pstrArchivo)
                End Try
            Else
                Try
                    pstrArchivo = PAR_DIRECTORIOROOT & "\ANEXOS\" & pstrArchivo
                    archivo = System.IO.File.ReadAllBytes(pstrArchivo)
                Catch
                End Try
            End If
            If Not archivo Is Nothing Then
                pstrNombreArchivo = mdlGenerales.obtenerNombreDeArchivo(pstrArchivo)
                For i As Integer = 1 To 1
                    Try
                        niddocumento = nid
                        resultado = WS_WSEDIV2Control.ArchivoFirmado(nidempresa, nidusuario, nid, _
                                                                    archivo, "A", pstrNombreArchivo, mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, niddocumento), pDescripcion)
                        If pEstado = "N" Then archivoBorrar = PAR_DIRECTORIOROOT & "\ANEXOS\" & pstrNombreArchivo
                        ' Success is decided only by the upload call not throwing.
                        almacenarArchivo = True
                        Exit For
                    Catch ex As Exception
                        mensajes = "Error en generacion de documento, verifique su conecxión de internet"
                    End Try
                Next
            End If
        Catch ex As Exception
            MsgBox("Problema al leer archivo fuente")
        End Try
    End Function
End Class

''' <summary>
''' Holds the data of one attachment record as plain properties, with no behavior of its own.
''' </summary>
Public Class clDocumentoAnexo
    Public Property nidarchivo As String
    Public Property nombrearchivo As String
    Public Property descripcion As String
    Public Property archivo As Byte()
    Public Property niddocumento As String
    Public Property nidtipodearchivo As String
    Public Property constanciaexpediente As String
    Public Property longitud As String
    Public Property prealta As String
    Public Property transporte As String
End Class
