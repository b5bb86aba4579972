' Builds a new single-format document from this form's controls and grids and submits it.
' generacionDeDocumento fills the header of the shared gobjDocumento and requests a document code,
' then hands off to generacionDeDocumentoDetalle. That method copies the header fields into the
' shared gobjFormatoUnico. It adds one personnel object per row of gridColeccionPersonal and one
' vehicle object per row of gridColeccionVehiculos, each with its attached files from the
' DS_AuxDoctoFormatoUnico tables, and passes the whole tree to gobjDocumento.generarDocumento. A
' numeric reply counts as success, and anything else sets gEstadoDocumentoActual to the error
' state.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars

Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    'Objetos generales de cada formato

    'Carga de Variable de Estado actual de documento

    Private Function generacionDeDocumento() As Boolean

        ' The overall result is whatever generacionDeDocumentoDetalle returns, so the Boolean
        ' reflects only the detail and generation step.
        Dim lblnRegresa As Boolean = False
        Dim strSQL As String = ""
        Dim strMSG As String = ""

        'Asignación de objeto gobjDocumento
        gobjDocumento.tipodocumento = enumTipoDocumento.GENFORMATOUNICO
        ' Company and user come from the logged-in user's data. The description, subject and
        ' destination company are left as empty strings for this document type.
        gobjDocumento.nidempresa = Mod_valmelix.PAR_DatosUsuario.nidempresa
        gobjDocumento.nidusuario = Mod_valmelix.PAR_DatosUsuario.nidusuario
        ' The creation date is the picker value's ToString text, so its format follows the current
        ' culture, unlike the fixed "yyyy-MM-dd HH:mm:ss" strings built in the detail step.
        gobjDocumento.fechacreacion = Me.dtpFechaDeCreacion.Value.ToString
        gobjDocumento.descripcion = ""
        gobjDocumento.asunto = ""
        gobjDocumento.nidempresadestino = ""

        ' The code is requested before the detail step, which only proceeds when gobjDocumento.nid
        ' is non-empty and so depends on the state this header step leaves in that object.
        strMSG = gobjDocumento.obtenerCodigoDeDocumento()

        lblnRegresa = generacionDeDocumentoDetalle()

        Return lblnRegresa

    End Function

    ''' <summary>
    ''' Returns True only when gobjDocumento.nid is non-empty and generarDocumento replies with
    ''' numeric text. In every other case it returns False and gEstadoDocumentoActual is set to
    ''' ErrorEnDocumento.
    ''' </summary>
    Private Function generacionDeDocumentoDetalle() As Boolean

        Dim lblnRegresa As Boolean = False
        Dim lrowArchivoPersonal As DataRow
        Dim lrowArchivosPersonal() As DataRow
        Dim ldtmFecha As Date
        Dim i, llngTamanio As Integer
        Dim strMSG As String = ""
        Dim lngAuxPersonal As Integer = 0
        Dim lngAuxArchivoPersonal As Integer = 0

        ' With an empty document id nothing is built or sent, and the method falls through to the
        ' error state.
        If gobjDocumento.nid <> "" Then

            ' Nid stays empty while the tree is built, and it is filled with the numeric reply of
            ' generarDocumento only after a successful generation.
            gobjFormatoUnico.Nid = ""
            gobjFormatoUnico.NidDocumento = gobjDocumento.nid
            gobjFormatoUnico.EmpresaProveedora = validaNulosDeControl(txtEmpresaProveedora)
            ' All dates travel as text. An absent date is sent as the literal string "NULL", and a
            ' present one is formatted as "yyyy-MM-dd HH:mm:ss".
            gobjFormatoUnico.FechaActualizacion = Format(Now(), "yyyy-MM-dd HH:mm:ss")
            gobjFormatoUnico.FechaEntrega = "NULL"
            If dtpfechaEntrega.Value IsNot Nothing Then
                gobjFormatoUnico.FechaEntrega = Format(dtpfechaEntrega.Value, "yyyy-MM-dd HH:mm:ss")
            End If

            gobjFormatoUnico.FechaFinVigencia = "NULL"
            If dtpFechaFinVigencia.Value IsNot Nothing Then
                gobjFormatoUnico.FechaFinVigencia = Format(dtpFechaFinVigencia.Value, "yyyy-MM-dd HH:mm:ss")
            End If

            gobjFormatoUnico.FechaInicioVigencia = "NULL"
            If dtpFechaInicioVigencia.Value IsNot Nothing Then
                gobjFormatoUnico.FechaInicioVigencia = Format(dtpFechaInicioVigencia.Value, "yyyy-MM-dd HH:mm:ss")
            End If
            gobjFormatoUnico.IDCredencialAcuseRecibo = validaNulosDeControl(Me.txtIDCredencialAcuseRecibo)
            gobjFormatoUnico.MotivoActividad = validaNulosDeControl(Me.txtMotivoActividad)
            gobjFormatoUnico.NidAreaTrabajo = validaNulosDeControl(Me.cmbAreaQueVisita)
            ' When the area combo yields the text "NULL", the area id falls back to "1" so that
            ' the field is never sent as "NULL".
            If gobjFormatoUnico.NidAreaTrabajo = "NULL" Then
                gobjFormatoUnico.NidAreaTrabajo = "1"
            End If
            gobjFormatoUnico.NidEmpresa = validaNulosDeControl(Me.txtNidEmpresa)
            gobjFormatoUnico.NombreAcuseRecibo = validaNulosDeControl(Me.txtNombreQuienRecibe)
            gobjFormatoUnico.NombreAreaEspecifica = validaNulosDeControl(Me.txtNombreAreaEspecifica)
            ' The area name is the combo's raw Text, not passed through validaNulosDeControl like
            ' the other fields.
            gobjFormatoUnico.NombreAreaTrabajo = Me.cmbAreaQueVisita.Text
            gobjFormatoUnico.NombreResponsable = validaNulosDeControl(Me.txtNombre_Responsable)
            gobjFormatoUnico.NombreTipoEmpresaAcceso = validaNulosDeControl(Me.cmbTipo_De_Empresa)
            gobjFormatoUnico.NombreTipoSolicitudAcceso = validaNulosDeControl(Me.cmbTipo_De_Solicitud)
            gobjFormatoUnico.NombreTipoTramite = ""
            gobjFormatoUnico.Observaciones = validaNulosDeControl(Me.txtObservacionesGenerales)
            gobjFormatoUnico.Patente = validaNulosDeControl(Me.txtPatente)
            gobjFormatoUnico.RazonSocialSolicitante = validaNulosDeControl(Me.txtRazon_Social_Solicitante)
            gobjFormatoUnico.RepresentanteLegal = validaNulosDeControl(Me.txtRepresentante_Legal)
            ' The type fields and their name counterparts read the same combos through the same
            ' helper, so each pair gets an identical value.
            gobjFormatoUnico.TipoEmpresaAcceso = validaNulosDeControl(Me.cmbTipo_De_Empresa)
            gobjFormatoUnico.TipoSolicitudAcceso = validaNulosDeControl(Me.cmbTipo_De_Solicitud)
            gobjFormatoUnico.TipoTramite = validaNulosDeControl(Me.optTipo_De_Tramite)
            gobjFormatoUnico.CantidadEntregada = validaNulosDeControl(Me.txtCantidadEntregada)
            gobjFormatoUnico.NombreAgenteAduanal = Me.txtAgente_Aduanal.Text
            ' Both collections are reset so that an empty grid leaves them as Nothing instead of
            ' keeping arrays from an earlier call.
            gobjFormatoUnico.Personal = Nothing
            gobjFormatoUnico.Vehiculos = Nothing
            ' Boolean flags are sent as "S" or "N".
            gobjFormatoUnico.entregaCredencial = IIf(Me.chkEntregaCredencial.Checked, "S", "N")
            gobjFormatoUnico.ModificoPersonal = IIf(gblnSeModificoPersonal, "S", "N")
            gobjFormatoUnico.ModificoVehiculos = IIf(gblnSeModificoVehiculos, "S", "N")
            If Me.gridColeccionPersonal.Rows.Count > 0 Then
                llngTamanio = Me.gridColeccionPersonal.Rows.Count - 1
                ReDim gobjPersonalDeFormatoUnico(llngTamanio)
                For i = 0 To Me.gridColeccionPersonal.Rows.Count - 1
                    ' The Ptda cell is rewritten to the row's 1-based position, and the item Nid
                    ' gets the same number. The file lookup below filters by this renumbered Ptda,
                    ' so the third row, for example, gets Ptda "3", Nid "3", and picks the file
                    ' rows with PersonalPtda=3.
                    Me.gridColeccionPersonal.Rows(i).Cells("Ptda").Value = (i + 1).ToString
                    gobjPersonalDeFormatoUnico(i) = New clFormatoUnicoPersonal
                    gobjPersonalDeFormatoUnico(i).NidPadre = ""
                    gobjPersonalDeFormatoUnico(i).Nid = (i + 1).ToString()
                    ' These cells are read with a direct ToString, so none of them may hold
                    ' Nothing. Only FechaDeNacimiento and Folio are checked first.
                    gobjPersonalDeFormatoUnico(i).ApellidoMat = Me.gridColeccionPersonal.Rows(i).Cells("ApellidoMaterno").Value.ToString
                    gobjPersonalDeFormatoUnico(i).ApellidoPat = Me.gridColeccionPersonal.Rows(i).Cells("ApellidoPaterno").Value.ToString
                    gobjPersonalDeFormatoUnico(i).Credencial = Me.gridColeccionPersonal.Rows(i).Cells("IDCredencial").Value.ToString
                    gobjPersonalDeFormatoUnico(i).Curp = Me.gridColeccionPersonal.Rows(i).Cells("Curp").Value.ToString
                    gobjPersonalDeFormatoUnico(i).Rfc = Me.gridColeccionPersonal.Rows(i).Cells("Rfc").Value.ToString
                    ' The birth date stays "NULL" unless the cell holds a value that IsDate
                    ' accepts.
                    gobjPersonalDeFormatoUnico(i).FechaNacimiento = "NULL"
                    If Me.gridColeccionPersonal.Rows(i).Cells("FechaDeNacimiento").Value IsNot Nothing Then
                        If IsDate(Me.gridColeccionPersonal.Rows(i).Cells("FechaDeNacimiento").Value) Then
                            ldtmFecha = CDate(Me.gridColeccionPersonal.Rows(i).Cells("FechaDeNacimiento").Value)
                            gobjPersonalDeFormatoUnico(i).FechaNacimiento = Format(ldtmFecha, "yyyy-MM-dd HH:mm:ss")
                        End If
                    End If

                    ' A missing Folio is written back into the grid as "0" before it is copied.
                    If Me.gridColeccionPersonal.Rows(i).Cells("Folio").Value Is Nothing Then
                        Me.gridColeccionPersonal.Rows(i).Cells("Folio").Value = "0"
                    End If
                    gobjPersonalDeFormatoUnico(i).Folio = Me.gridColeccionPersonal.Rows(i).Cells("Folio").Value.ToString
                    gobjPersonalDeFormatoUnico(i).Nombre = Me.gridColeccionPersonal.Rows(i).Cells("Nombre").Value.ToString
                    gobjPersonalDeFormatoUnico(i).NombreTipoAcceso = Me.gridColeccionPersonal.Rows(i).Cells("NombreTipoAcceso").Value.ToString
                    gobjPersonalDeFormatoUnico(i).NombreTipoPersonal = Me.gridColeccionPersonal.Rows(i).Cells("NombreTipoPersonal").Value.ToString
                    gobjPersonalDeFormatoUnico(i).Nss = Me.gridColeccionPersonal.Rows(i).Cells("Nss").Value.ToString
                    gobjPersonalDeFormatoUnico(i).TipoAcceso = Me.gridColeccionPersonal.Rows(i).Cells("TipoAcceso").Value.ToString
                    gobjPersonalDeFormatoUnico(i).TipoPersonal = Me.gridColeccionPersonal.Rows(i).Cells("TipoPersonal").Value.ToString

                    ' gobjArchivosPersonal is a shared field, so it is cleared for each row.
                    ' Without this, a person with no files would inherit the previous person's
                    ' array.
                    gobjArchivosPersonal = Nothing
                    lrowArchivosPersonal = Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Select("PersonalPtda=" & Me.gridColeccionPersonal.Rows(i).Cells("Ptda").Value.ToString)
                    If lrowArchivosPersonal.Length > 0 Then
                        ReDim gobjArchivosPersonal(lrowArchivosPersonal.Length - 1)
                        lngAuxArchivoPersonal = 0
                        For Each lrowArchivoPersonal In lrowArchivosPersonal
                            gobjArchivosPersonal(lngAuxArchivoPersonal) = New clFormatoUnicoPersonalArchivo
                            ' The Archivo column must hold a byte array, because it is cast
                            ' directly with CType.
                            gobjArchivosPersonal(lngAuxArchivoPersonal).Archivo = CType(lrowArchivoPersonal("Archivo"), Byte())
                            ' File ids are numbered from 1 within each person. NidFormatoUnico
                            ' copies gobjFormatoUnico.Nid, which is still empty at this point.
                            gobjArchivosPersonal(lngAuxArchivoPersonal).Nid = (lngAuxArchivoPersonal + 1).ToString
                            gobjArchivosPersonal(lngAuxArchivoPersonal).NidFormatoUnico = gobjFormatoUnico.Nid
                            gobjArchivosPersonal(lngAuxArchivoPersonal).NidPadre = gobjPersonalDeFormatoUnico(i).Nid
                            gobjArchivosPersonal(lngAuxArchivoPersonal).Nombre = lrowArchivoPersonal("Nombre").ToString
                            gobjArchivosPersonal(lngAuxArchivoPersonal).TipoArchivo = lrowArchivoPersonal("TipoDeArchivo").ToString
                            lngAuxArchivoPersonal = lngAuxArchivoPersonal + 1
                        Next lrowArchivoPersonal
                    End If
                    gobjPersonalDeFormatoUnico(i).Archivos = gobjArchivosPersonal
                Next i
                gobjFormatoUnico.Personal = gobjPersonalDeFormatoUnico
            End If

            If Me.gridColeccionVehiculos.Rows.Count > 0 Then
                llngTamanio = Me.gridColeccionVehiculos.Rows.Count - 1
                ' Vehicles follow the same pattern as personnel. Here the Ptda cell is not
                ' renumbered, so the file lookup uses whatever Ptda the grid row already holds,
                ' while Nid is the 1-based position.
                ReDim gobVehiculosDeFormatoUnico(llngTamanio)
                For i = 0 To Me.gridColeccionVehiculos.Rows.Count - 1
                    gobVehiculosDeFormatoUnico(i) = New clFormatoUnicoVehiculo
                    gobVehiculosDeFormatoUnico(i).NidPadre = ""
                    gobVehiculosDeFormatoUnico(i).Nid = (i + 1).ToString()
                    gobVehiculosDeFormatoUnico(i).Color = Me.gridColeccionVehiculos.Rows(i).Cells("Color").Value.ToString
                    ' The policy date stays "NULL" unless the cell holds a value that IsDate
                    ' accepts.
                    gobVehiculosDeFormatoUnico(i).FechaVigenciaPoliza = "NULL"
                    If Me.gridColeccionVehiculos.Rows(i).Cells("FechaVigenciaDePoliza").Value IsNot Nothing Then
                        If IsDate(Me.gridColeccionVehiculos.Rows(i).Cells("FechaVigenciaDePoliza").Value) Then
                            ldtmFecha = CDate(Me.gridColeccionVehiculos.Rows(i).Cells("FechaVigenciaDePoliza").Value)
                            gobVehiculosDeFormatoUnico(i).FechaVigenciaPoliza = Format(ldtmFecha, "yyyy-MM-dd HH:mm:ss")
                        End If
                    End If


                    If Me.gridColeccionVehiculos.Rows(i).Cells("Folio").Value Is Nothing Then
                        Me.gridColeccionVehiculos.Rows(i).Cells("Folio").Value = "0"
                    End If
                    gobVehiculosDeFormatoUnico(i).Folio = Me.gridColeccionVehiculos.Rows(i).Cells("Folio").Value.ToString
                    ' Brand and model ids are always "0", and only their names are sent.
                    gobVehiculosDeFormatoUnico(i).NidMarca = "0"
                    gobVehiculosDeFormatoUnico(i).NidModelo = "0"
                    gobVehiculosDeFormatoUnico(i).NombreMarca = Me.gridColeccionVehiculos.Rows(i).Cells("NombreMarca").Value.ToString
                    gobVehiculosDeFormatoUnico(i).NombreModelo = Me.gridColeccionVehiculos.Rows(i).Cells("NombreModelo").Value.ToString
                    gobVehiculosDeFormatoUnico(i).Observaciones = Me.gridColeccionVehiculos.Rows(i).Cells("Observaciones").Value.ToString
                    gobVehiculosDeFormatoUnico(i).Placa = Me.gridColeccionVehiculos.Rows(i).Cells("Placa").Value.ToString
                    gobVehiculosDeFormatoUnico(i).Poliza = Me.gridColeccionVehiculos.Rows(i).Cells("Poliza").Value.ToString
                    gobVehiculosDeFormatoUnico(i).Vin = Me.gridColeccionVehiculos.Rows(i).Cells("Vin").Value.ToString

                    ' The shared vehicle file array is cleared for each row, and the row variables
                    ' declared for personnel files are reused for vehicle files.
                    gobjArchivosVehiculo = Nothing
                    lrowArchivosPersonal = Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Select("VehiculoPtda=" & Me.gridColeccionVehiculos.Rows(i).Cells("Ptda").Value.ToString)
                    If lrowArchivosPersonal.Length > 0 Then
                        ReDim gobjArchivosVehiculo(lrowArchivosPersonal.Length - 1)
                        lngAuxArchivoPersonal = 0
                        For Each lrowArchivoPersonal In lrowArchivosPersonal
                            gobjArchivosVehiculo(lngAuxArchivoPersonal) = New clFormatoUnicoVehiculoArchivo
                            gobjArchivosVehiculo(lngAuxArchivoPersonal).Archivo = CType(lrowArchivoPersonal("Archivo"), Byte())
                            gobjArchivosVehiculo(lngAuxArchivoPersonal).Nid = (lngAuxArchivoPersonal + 1).ToString
                            gobjArchivosVehiculo(lngAuxArchivoPersonal).NidFormatoUnico = gobjFormatoUnico.Nid
                            gobjArchivosVehiculo(lngAuxArchivoPersonal).NidPadre = gobVehiculosDeFormatoUnico(i).Nid
                            gobjArchivosVehiculo(lngAuxArchivoPersonal).Nombre = lrowArchivoPersonal("Nombre").ToString
                            gobjArchivosVehiculo(lngAuxArchivoPersonal).TipoArchivo = lrowArchivoPersonal("TipoDeArchivo").ToString
                            lngAuxArchivoPersonal = lngAuxArchivoPersonal + 1
                        Next lrowArchivoPersonal
                    End If
                    gobVehiculosDeFormatoUnico(i).Archivos = gobjArchivosVehiculo
                Next i
                gobjFormatoUnico.Vehiculos = gobVehiculosDeFormatoUnico
            End If

            'generación de Documento
            strMSG = gobjDocumento.generarDocumento(gobjFormatoUnico)

            ' A numeric reply is taken as the id of the new record and stored in
            ' gobjFormatoUnico.Nid, after the form shows the state name and code now held by
            ' gobjDocumento.
            If IsNumeric(strMSG) Then
                Me.txtEstado.Text = gobjDocumento.nombre_estadodoc
                Me.txtCodigo.Text = gobjDocumento.codigo
                gobjFormatoUnico.Nid = strMSG
                ' autoasignarDocumento runs only after the new id is in place.
                autoasignarDocumento()
                lblnRegresa = True

                If gridArchivos.Rows.Count > 0 Then
                    For lngAuxArchivoPersonal = 0 To gridArchivos.Rows.Count - 1
                        ' Each row of gridArchivos is stored through almacenarArchivo. Its
                        ' DESCRIPCION value is passed as both the first and the third argument,
                        ' with "N" as the second.
                        gobjDocumento.almacenarArchivo(Me.gridArchivos.Rows(lngAuxArchivoPersonal).Cells("DESCRIPCION").Value.ToString, "N", Me.gridArchivos.Rows(lngAuxArchivoPersonal).Cells("DESCRIPCION").Value.ToString)
                    Next
                End If
            Else
                ' Any non-numeric reply marks the document as failed and leaves the result False.
                gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
            End If

        Else
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
        End If

        Return lblnRegresa

    End Function

End Class
