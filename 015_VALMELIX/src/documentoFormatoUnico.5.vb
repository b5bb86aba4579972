' Part of the document form that checks the screen's data and saves an edited single-format
' document. validaDatos runs a chain of checks and returns a flag and a message; it does not start
' the save itself. actualizacionDeDocumento first has actualizarListaDeArchivos fill in missing
' file contents in the auxiliary dataset. It then copies the form controls and both grids into
' gobjFormatoUnico, sends it through gobjDocumento, uploads the listed files and reloads the saved
' document into the shared arrays. The flags gblnSeModificoPersonal and gblnSeModificoVehiculos
' decide whether attachments are fetched and whether the personnel and vehicle collections are
' rebuilt and sent. The Infragistics.Win import supplies ValueList and ValueListItem.
Imports Infragistics.Win

Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

#Region "Metodos de la clase"

    ''' <summary>
    ''' Returns True only when actualizarDocumento answers with numeric text. On any other answer it
    ''' sets the global document state to ErrorEnDocumento and returns False. Dates travel as text
    ''' in "yyyy-MM-dd HH:mm:ss" form, or as the literal text NULL when no date is chosen.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean
        '__________________________________________________________________________________
        'buscar si existie el tipo de codigo en la tabla de codigos
        'si existe la combinacion actualizar la descripcion en caso contrario hacer el alta
        '----------------------------------------------------------------------------------
        Dim _blnDatosGuardado As Boolean = False

        ' Both row variables are reused for personnel attachments and, further down, for vehicle
        ' attachments.
        Dim drArchivosPersonal As DataRow
        Dim drArchivoPersonal() As DataRow
        Dim datFechaLocal As Date
        Dim intPtdaPadre As Integer
        Dim intPtdaHijo As Integer
        Dim intArc As Integer
        Dim strResultado As String = ""

        intPtdaPadre = 0
        intPtdaHijo = 0
        intArc = 0
        '________________________________________________________________________________
        'obtener datos generales del formato unico
        '--------------------------------------------------------------------------------
        gobjFormatoUnico.NidDocumento = gobjDocumento.nid
        ' Runs before the attachment loops so that rows whose Archivo column was DBNull get their
        ' bytes first. The loops below read that column with CType to Byte().
        actualizarListaDeArchivos()
        gobjFormatoUnico.EmpresaProveedora = validaNulosDeControl(Me.txtEmpresaProveedora)
        ' Stamped from the local clock with the 24-hour HH pattern, so 2 pm is written with hour
        ' 14.
        gobjFormatoUnico.FechaActualizacion = Format(Now(), "yyyy-MM-dd HH:mm:ss")
        ' The literal NULL stays when the picker's Value is Nothing. The same pattern repeats for
        ' the two vigencia dates below.
        gobjFormatoUnico.FechaEntrega = "NULL"
        If (Me.dtpfechaEntrega.Value IsNot Nothing) Then
            gobjFormatoUnico.FechaEntrega = Format(Me.dtpfechaEntrega.Value, "yyyy-MM-dd HH:mm:ss")
        End If
        gobjFormatoUnico.FechaFinVigencia = "NULL"
        If (Me.dtpFechaFinVigencia.Value IsNot Nothing) Then
            gobjFormatoUnico.FechaFinVigencia = Format(Me.dtpFechaFinVigencia.Value, "yyyy-MM-dd HH:mm:ss")
        End If
        gobjFormatoUnico.FechaInicioVigencia = "NULL"
        If (Me.dtpFechaInicioVigencia.Value IsNot Nothing) Then
            gobjFormatoUnico.FechaInicioVigencia = Format(Me.dtpFechaInicioVigencia.Value, "yyyy-MM-dd HH:mm:ss")
        End If
        gobjFormatoUnico.IDCredencialAcuseRecibo = validaNulosDeControl(Me.txtIDCredencialAcuseRecibo)
        gobjFormatoUnico.MotivoActividad = validaNulosDeControl(Me.txtMotivoActividad)
        gobjFormatoUnico.NidAreaTrabajo = validaNulosDeControl(Me.cmbAreaQueVisita)
        ' When the area combo yields the text NULL, area "1" is sent instead, so the document
        ' always carries an area id.
        If (gobjFormatoUnico.NidAreaTrabajo = "NULL") Then gobjFormatoUnico.NidAreaTrabajo = "1"
        gobjFormatoUnico.NidEmpresa = validaNulosDeControl(Me.txtNidEmpresa)
        gobjFormatoUnico.NombreAcuseRecibo = validaNulosDeControl(Me.txtNombreQuienRecibe)
        gobjFormatoUnico.NombreAreaEspecifica = validaNulosDeControl(Me.txtNombreAreaEspecifica)
        ' Both Nombre fields are sent empty; only the matching id or value fields are filled from
        ' the controls.
        gobjFormatoUnico.NombreAreaTrabajo = ""
        gobjFormatoUnico.NombreResponsable = validaNulosDeControl(Me.txtNombre_Responsable)
        ' NombreTipoEmpresaAcceso and TipoEmpresaAcceso, like the two solicitud fields, are filled
        ' from the same combo.
        gobjFormatoUnico.NombreTipoEmpresaAcceso = validaNulosDeControl(Me.cmbTipo_De_Empresa)
        gobjFormatoUnico.NombreTipoSolicitudAcceso = validaNulosDeControl(Me.cmbTipo_De_Solicitud)
        gobjFormatoUnico.NombreTipoTramite = ""
        gobjFormatoUnico.Observaciones = validaNulosDeControl(Me.txtObservacionesGenerales)
        gobjFormatoUnico.Patente = validaNulosDeControl(Me.txtPatente)
        gobjFormatoUnico.RazonSocialSolicitante = validaNulosDeControl(Me.txtRazon_Social_Solicitante)
        gobjFormatoUnico.RepresentanteLegal = validaNulosDeControl(Me.txtRepresentante_Legal)
        gobjFormatoUnico.TipoEmpresaAcceso = validaNulosDeControl(Me.cmbTipo_De_Empresa)
        gobjFormatoUnico.TipoSolicitudAcceso = validaNulosDeControl(Me.cmbTipo_De_Solicitud)
        gobjFormatoUnico.TipoTramite = validaNulosDeControl(Me.optTipo_De_Tramite)
        gobjFormatoUnico.CantidadEntregada = validaNulosDeControl(Me.txtCantidadEntregada)
        ' Reads the box Text directly instead of going through validaNulosDeControl, so the text
        ' is stored exactly as typed.
        gobjFormatoUnico.NombreAgenteAduanal = Me.txtAgente_Aduanal.Text
        ' Both collections stay Nothing unless their modified flag is set and their grid has rows,
        ' so unchanged collections are not resent.
        gobjFormatoUnico.Personal = Nothing
        gobjFormatoUnico.Vehiculos = Nothing
        ' Each Boolean becomes the single-letter text "S" or "N" that the document object carries.
        gobjFormatoUnico.entregaCredencial = IIf(Me.chkEntregaCredencial.Checked, "S", "N")
        gobjFormatoUnico.ModificoPersonal = IIf(gblnSeModificoPersonal, "S", "N")
        gobjFormatoUnico.ModificoVehiculos = IIf(gblnSeModificoVehiculos, "S", "N")
        '_________________________________________________________________________________
        'almacenar personal
        '---------------------------------------------------------------------------------
        If (gblnSeModificoPersonal) Then
            ' An empty grid leaves Personal as Nothing even when the modified flag is set.
            If (Me.gridColeccionPersonal.Rows.Count > 0) Then
                ' ReDim takes the upper bound. With 3 grid rows this gives 2, which sizes the
                ' array for indices 0 through 2.
                intPtdaHijo = Me.gridColeccionPersonal.Rows.Count - 1
                ReDim gobjPersonalDeFormatoUnico(intPtdaHijo)

                For intPtdaPadre = 0 To Me.gridColeccionPersonal.Rows.Count - 1
                    gobjPersonalDeFormatoUnico(intPtdaPadre) = New clFormatoUnicoPersonal
                    gobjPersonalDeFormatoUnico(intPtdaPadre).NidPadre = ""
                    ' Nid is the 1-based grid position: row index 0 gets "1", index 1 gets "2".
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Nid = (intPtdaPadre + 1).ToString
                    '_____________________________________________________________________
                    Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Ptda").Value = (intPtdaPadre + 1).ToString

                    gobjPersonalDeFormatoUnico(intPtdaPadre).ApellidoMat = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("ApellidoMaterno").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).ApellidoPat = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("ApellidoPaterno").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Credencial = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("IDCredencial").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Curp = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Curp").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Rfc = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Rfc").Value.ToString
                    ' Stays NULL when the cell is Nothing or holds text that IsDate rejects.
                    gobjPersonalDeFormatoUnico(intPtdaPadre).FechaNacimiento = "NULL"
                    ' AndAlso keeps IsDate and CDate away from a Nothing cell.
                    If (Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("FechaDeNacimiento").Value IsNot Nothing) AndAlso
                       (IsDate(Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("FechaDeNacimiento").Value)) Then
                        datFechaLocal = CDate(Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("FechaDeNacimiento").Value)
                        gobjPersonalDeFormatoUnico(intPtdaPadre).FechaNacimiento = Format(datFechaLocal, "yyyy-MM-dd HH:mm:ss")
                    End If
                    ' A Nothing folio is written back into the grid as "0", so the ToString on the
                    ' next line has a value.
                    If (Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Folio").Value Is Nothing) Then Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Folio").Value = "0"
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Folio = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Folio").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Nombre = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Nombre").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).NombreTipoAcceso = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("NombreTipoAcceso").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).NombreTipoPersonal = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("NombreTipoPersonal").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Nss = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Nss").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).TipoAcceso = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("TipoAcceso").Value.ToString
                    gobjPersonalDeFormatoUnico(intPtdaPadre).TipoPersonal = Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("TipoPersonal").Value.ToString
                    '_____________________________________________________________________
                    'almacenar los documentos del personal
                    '---------------------------------------------------------------------
                    gobjArchivosPersonal = Nothing
                    ' Filter text is built by concatenation. For grid row 0 this is
                    ' "PersonalPtda=1".
                    drArchivoPersonal = Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Select("PersonalPtda=" + Me.gridColeccionPersonal.Rows(intPtdaPadre).Cells("Ptda").Value.ToString)
                    If (drArchivoPersonal.Length > 0) Then
                        ReDim gobjArchivosPersonal(0 To drArchivoPersonal.Length - 1)

                        intArc = 0
                        For Each drArchivosPersonal In drArchivoPersonal
                            gobjArchivosPersonal(intArc) = New clFormatoUnicoPersonalArchivo
                            ' The cast requires the Archivo column to hold a byte array;
                            ' actualizarListaDeArchivos is what fills it where it was DBNull.
                            gobjArchivosPersonal(intArc).Archivo = CType(drArchivosPersonal.Item("Archivo"), Byte())
                            ' Attachment Nid restarts at 1 for every parent, so it is unique only
                            ' together with NidPadre.
                            gobjArchivosPersonal(intArc).Nid = (intArc + 1).ToString
                            ' Takes whatever Nid gobjFormatoUnico already holds; this method never
                            ' assigns it.
                            gobjArchivosPersonal(intArc).NidFormatoUnico = gobjFormatoUnico.Nid
                            gobjArchivosPersonal(intArc).NidPadre = gobjPersonalDeFormatoUnico(intPtdaPadre).Nid
                            gobjArchivosPersonal(intArc).Nombre = drArchivosPersonal.Item("Nombre").ToString
                            gobjArchivosPersonal(intArc).TipoArchivo = drArchivosPersonal.Item("TipoDeArchivo").ToString
                            intArc += 1
                        Next
                    End If
                    gobjPersonalDeFormatoUnico(intPtdaPadre).Archivos = gobjArchivosPersonal
                Next intPtdaPadre
                '___________________________________________________________________________
                'asignar objeto a menu
                '---------------------------------------------------------------------------
                gobjFormatoUnico.Personal = gobjPersonalDeFormatoUnico
            End If
        End If
        '_______________________________________________________________________________________
        'almacenar coleccion de vehiculos
        '---------------------------------------------------------------------------------------
        If (gblnSeModificoVehiculos) Then
            ' Built the same way as the personnel collection. The difference is that Ptda is not
            ' renumbered here, so the attachment filter uses the vehicle row's existing Ptda.
            If (Me.gridColeccionVehiculos.Rows.Count > 0) Then
                intPtdaHijo = Me.gridColeccionVehiculos.Rows.Count - 1
                ReDim gobVehiculosDeFormatoUnico(intPtdaHijo)

                For intPtdaPadre = 0 To Me.gridColeccionVehiculos.Rows.Count - 1
                    gobVehiculosDeFormatoUnico(intPtdaPadre) = New clFormatoUnicoVehiculo
                    gobVehiculosDeFormatoUnico(intPtdaPadre).NidPadre = ""
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Nid = (intPtdaPadre + 1).ToString
                    '_____________________________________________________________________
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Color = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Color").Value.ToString
                    gobVehiculosDeFormatoUnico(intPtdaPadre).FechaVigenciaPoliza = "NULL"
                    If (Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("FechaVigenciaDePoliza").Value IsNot Nothing) AndAlso
                       (IsDate(Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("FechaVigenciaDePoliza").Value)) Then
                        datFechaLocal = CDate(Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("FechaVigenciaDePoliza").Value)
                        gobVehiculosDeFormatoUnico(intPtdaPadre).FechaVigenciaPoliza = Format(datFechaLocal, "yyyy-MM-dd HH:mm:ss")
                    End If
                    If (Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Folio").Value Is Nothing) Then Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Folio").Value = "0"
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Folio = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Folio").Value.ToString
                    ' Brand and model ids are always sent as "0"; only their names come from the
                    ' grid.
                    gobVehiculosDeFormatoUnico(intPtdaPadre).NidMarca = "0"
                    gobVehiculosDeFormatoUnico(intPtdaPadre).NidModelo = "0"
                    gobVehiculosDeFormatoUnico(intPtdaPadre).NombreMarca = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("NombreMarca").Value.ToString
                    gobVehiculosDeFormatoUnico(intPtdaPadre).NombreModelo = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("NombreModelo").Value.ToString
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Observaciones = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Observaciones").Value.ToString
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Placa = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Placa").Value.ToString
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Poliza = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Poliza").Value.ToString
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Vin = Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Vin").Value.ToString
                    '_____________________________________________________________________
                    'almacenar los documentos del vehiculo
                    '---------------------------------------------------------------------
                    gobjArchivosVehiculo = Nothing
                    ' Reuses the personnel row array for the vehicle attachments, selected by
                    ' VehiculoPtda.
                    drArchivoPersonal = Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Select("VehiculoPtda=" + Me.gridColeccionVehiculos.Rows(intPtdaPadre).Cells("Ptda").Value.ToString)
                    If (drArchivoPersonal.Length > 0) Then
                        ReDim gobjArchivosVehiculo(0 To drArchivoPersonal.Length - 1)

                        intArc = 0
                        For Each drArchivosPersonal In drArchivoPersonal
                            gobjArchivosVehiculo(intArc) = New clFormatoUnicoVehiculoArchivo
                            gobjArchivosVehiculo(intArc).Archivo = CType(drArchivosPersonal.Item("Archivo"), Byte())
                            gobjArchivosVehiculo(intArc).Nid = (intArc + 1).ToString
                            gobjArchivosVehiculo(intArc).NidFormatoUnico = gobjFormatoUnico.Nid
                            gobjArchivosVehiculo(intArc).NidPadre = gobVehiculosDeFormatoUnico(intPtdaPadre).Nid
                            gobjArchivosVehiculo(intArc).Nombre = drArchivosPersonal.Item("Nombre").ToString
                            gobjArchivosVehiculo(intArc).TipoArchivo = drArchivosPersonal.Item("TipoDeArchivo").ToString
                            intArc += 1
                        Next
                    End If
                    gobVehiculosDeFormatoUnico(intPtdaPadre).Archivos = gobjArchivosVehiculo
                Next intPtdaPadre
                '___________________________________________________________________________
                'asignar objeto a menu
                '---------------------------------------------------------------------------
                gobjFormatoUnico.Vehiculos = gobVehiculosDeFormatoUnico
            End If
        End If
        '_______________________________________________________________________________________
        'almacenar datos generales del documento de formato unico
        '---------------------------------------------------------------------------------------
        gobjFormatoUnico.NidDocumento = gobjDocumento.nid
        ' "U" is passed as the operation code. The returned text decides below whether the save
        ' counts as successful.
        strResultado = gobjDocumento.actualizarDocumento(gobjFormatoUnico, "U")
        '_______________________________________________________________________________________
        'almacenar informacion de archivos relacionados al documento
        '---------------------------------------------------------------------------------------
        If (IsNumeric(strResultado)) Then
            If (Me.gridArchivos.Rows.Count > 0) Then
                ' One step per file row, so the bar is full when the last file has been stored.
                Me.pbarProgreso.Maximum = Me.gridArchivos.Rows.Count
                Me.pbarProgreso.Step = 1
                '_______________________________________________________________________________________
                For intArc = 0 To Me.gridArchivos.Rows.Count - 1
                    ' DESCRIPCION is passed as both the first and third argument, with "N" between
                    ' them, for every row of gridArchivos.
                    gobjDocumento.almacenarArchivo(Me.gridArchivos.Rows(intArc).Cells("DESCRIPCION").Value.ToString, "N", Me.gridArchivos.Rows(intArc).Cells("DESCRIPCION").Value.ToString)
                    '_______________________________________________________________________________________
                    'incrementar el contador de la barra de progreso
                    '---------------------------------------------------------------------------------------
                    Me.pbarProgreso.PerformStep()
                Next
            End If
            '_______________________________________________________________________________________
            'obtener la informacion del documento creado por medio del web services
            '---------------------------------------------------------------------------------------
            gobjFormatoUnico = gobjDocumento.obtenerDocumento
            gobVehiculosDeFormatoUnico = gobjFormatoUnico.Vehiculos
            gobjPersonalDeFormatoUnico = gobjFormatoUnico.Personal
            gobjArchivos = gobjFormatoUnico.Archivos
            '---------------------------------------------------------------------------------------
            '_______________________________________________________________________________________
            'establecer el valor de la bandera
            '---------------------------------------------------------------------------------------
            _blnDatosGuardado = True
        Else
            ' On a non-numeric result no files are uploaded and the previous objects are kept.
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
        End If

        Return _blnDatosGuardado
    End Function

    ''' <summary>
    ''' For every attachment row whose content column (index 5) is DBNull, this fetches the file
    ''' through obtenerDocumentoDeWsLocal and stores it in the row. It only does this for the
    ''' personnel and/or vehicle tables whose modified flag is set.
    ''' </summary>
    Private Sub actualizarListaDeArchivos()
        Dim _dtrRegistro As DataRow
        Dim _objColumnasDeTabla As Object
        Dim _strStNombreArchivo As String = ""
        Dim _strStContentType As String = ""
        Dim _strNidFormatoUnicoPersonalArchivo As String = ""
        Dim _strNidFormatoUnicoVehiculoArchivo As String = ""
        Dim _strResultado As String = ""

        If (gblnSeModificoPersonal) Then
            '_____________________________________________________________________
            'obtener datos del detalle del documento
            '---------------------------------------------------------------------
            For Each _dtrRegistro In Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Rows
                Try
                    ' Columns are read by position: 0 is the attachment id, 1 the file name, 2 the
                    ' content type and 5 the content.
                    _strNidFormatoUnicoPersonalArchivo = _dtrRegistro.Item(0)
                    _strStNombreArchivo = _dtrRegistro.Item(1)
                    _strStContentType = _dtrRegistro.Item(2)
                    _objColumnasDeTabla = _dtrRegistro.Item(5)
                Catch
                    _objColumnasDeTabla = Nothing
                End Try

                ' Only DBNull triggers a fetch; rows that already hold content are left as they
                ' are.
                If (_objColumnasDeTabla Is System.DBNull.Value) Then
                    ' The content variable is passed in, and its value after the call is what gets
                    ' written to the row. The returned text is kept but not examined.
                    _strResultado = obtenerDocumentoDeWsLocal(_objColumnasDeTabla, _strStNombreArchivo,
                                                              _strStContentType, "PERSONAL",
                                                              _strNidFormatoUnicoPersonalArchivo)
                    ' A value left after the call is stored in column 5. AcceptChanges then marks
                    ' the table's rows unchanged.
                    If (_objColumnasDeTabla IsNot Nothing) Then
                        _dtrRegistro.Item(5) = _objColumnasDeTabla
                        Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.AcceptChanges()
                    End If
                End If
            Next
        End If
        '_______________________________________________________________________
        'Actualizar los archivos de vehiculos
        '-----------------------------------------------------------------------
        If (gblnSeModificoVehiculos) Then
            '_____________________________________________________________________
            'obtener datos del detalle del documento
            '---------------------------------------------------------------------
            For Each _dtrRegistro In Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Rows
                Try
                    _strNidFormatoUnicoVehiculoArchivo = _dtrRegistro.Item(0)
                    _strStNombreArchivo = _dtrRegistro.Item(1)
                    _strStContentType = _dtrRegistro.Item(2)
                    _objColumnasDeTabla = _dtrRegistro.Item(5)
                Catch
                    _objColumnasDeTabla = Nothing
                End Try

                ' Same rule as for personnel: only rows whose content column is DBNull are
                ' fetched.
                If (_objColumnasDeTabla Is System.DBNull.Value) Then
                    _strResultado = obtenerDocumentoDeWsLocal(_objColumnasDeTabla, _strStNombreArchivo,
                                                              _strStContentType, "VEHICULO",
                                                              _strNidFormatoUnicoVehiculoArchivo)
                    If (_objColumnasDeTabla IsNot Nothing) Then
                        _dtrRegistro.Item(5) = _objColumnasDeTabla
                        Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AcceptChanges()
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Checks that the chosen tramite and solicitud have the data they need. Tramite 0 always
    ''' fails. Solicitud 1 needs personnel rows and 2 needs vehicle rows. Solicitud 3 needs the
    ''' dates and the activity fields. Any other solicitud value passes once the tramite is
    ''' non-zero.
    ''' </summary>
    Private Function validaTipoDeTramite(ByVal pintTipoDeSolicitud As Integer,
                                          ByVal pintTipoDeTramite As Integer) As Boolean
        Dim _blnRegistrosValidos As Boolean

        _blnRegistrosValidos = True
        If (pintTipoDeTramite = 0) Then
            _blnRegistrosValidos = False
        Else
            ' Solicitud 1 (personal) passes only if the personnel grid has at least one row.
            If (pintTipoDeSolicitud = 1) Then   'personal
                If (Me.gridColeccionPersonal.Rows.Count = 0) Then
                    _blnRegistrosValidos = False
                End If
            ElseIf (pintTipoDeSolicitud = 2) Then   'vehiculo
                If (Me.gridColeccionVehiculos.Rows.Count = 0) Then
                    _blnRegistrosValidos = False
                End If
            ElseIf (pintTipoDeSolicitud = 3) Then
                ' A vigencia picker counts as empty when its Text is "" or "(none)". And binds
                ' tighter than Or, so the grid-count pair combines only with the empty
                ' NombreAreaEspecifica test. For example, a filled specific area with both grids
                ' empty still passes, provided the other fields are filled.
                If (Me.dtpFechaFinVigencia.Text = "" Or
                   Me.dtpFechaInicioVigencia.Text = "" Or
                   Me.dtpFechaFinVigencia.Text = "(none)" Or
                   Me.dtpFechaInicioVigencia.Text = "(none)" Or
                   Me.txtMotivoActividad.Text = "" Or
                   Me.txtEmpresaProveedora.Text = "" Or
                   Me.cmbAreaQueVisita.Value Is Nothing Or
                   Me.txtNombreAreaEspecifica.Text = "" And
                   (Me.gridColeccionPersonal.Rows.Count = 0 Or
                   Me.gridColeccionVehiculos.Rows.Count = 0)) Then
                    _blnRegistrosValidos = False
                End If

            End If
        End If


        Return _blnRegistrosValidos
    End Function

    ''' <summary>
    ''' Checks the cell contents of both grids. Folios must be numeric when the selected tramite
    ''' item's DataValue is 2, 3 or 4. Birth date and Nss are checked only for solicitud 1 with
    ''' tramite 1. The vehicle policy date is always checked. The flag only ever changes from True
    ''' to False.
    ''' </summary>
    Private Function validaTipoDeDatoEnGrid() As Boolean
        Dim _intCont As Integer
        Dim _optTipoTramite As ValueList = Nothing
        Dim _intTipoValido As ValueListItem = Nothing
        Dim _blnDatoValido As Boolean
        Dim _blnEsFecha As Boolean
        Dim _blnValidaFolio As Boolean
        Dim _blnValidaNss As Boolean

        _intTipoValido = Nothing
        _blnDatoValido = True
        _intCont = 0
        _blnEsFecha = False
        _blnValidaFolio = False
        _blnValidaNss = False

        '_______________________________________________________________
        'Obtener el tipo de tramite
        '---------------------------------------------------------------
        _optTipoTramite = Me.optTipo_De_Tramite.ValueList
        ' The folio rule reads the option set's selected ValueListItem, while the date and Nss
        ' rule below reads the control's Value.
        _intTipoValido = _optTipoTramite.SelectedItem

        If _intTipoValido IsNot Nothing Then
            'Confirmar el tipo de tramite
            If (CType(_intTipoValido.DataValue, Integer) = 2 Or CType(_intTipoValido.DataValue, Integer) = 3 Or CType(_intTipoValido.DataValue, Integer) = 4) Then
                ' Folios are checked only for tramite values 2, 3 and 4.
                _blnValidaFolio = True
            End If
        End If

        ' Prefixing "0" turns an empty or Nothing value into "0", which converts to 0. A value of
        ' 1 becomes "01", which converts to 1.
        If CType("0" & Me.cmbTipo_De_Solicitud.Value, Integer) = 1 Then
            If CType("0" & Me.optTipo_De_Tramite.Value, Integer) = 1 Then
                _blnEsFecha = True
                _blnValidaNss = True
            End If
        End If


        '=========================================================================================================='
        '_____________________________________________________________________________________________________
        'VALIDAR CAMPOS DE "COLECCION DE PERSONAL"
        '----------------------------------------------------------------------------------------------------
        For _intCont = 0 To Me.gridColeccionPersonal.Rows.Count - 1
            'verificar que campo de fecha sea una fecha
            If Not IsDate(Me.gridColeccionPersonal.Rows(_intCont).Cells("FechaDeNacimiento").Value.ToString) And _blnEsFecha Then
                ' Reached when the birth-date cell text is not a date and solicitud 1 with tramite
                ' 1 set _blnEsFecha. The first bad row ends this loop.
                _blnDatoValido = False
                Exit For
            End If
            ' The "0" prefix lets an empty folio pass, because "" becomes "0". "12" becomes "012"
            ' and passes, while "A1" becomes "0A1" and fails.
            If Not IsNumeric("0" + Me.gridColeccionPersonal.Rows(_intCont).Cells("Folio").Value.ToString) And _blnValidaFolio Then
                _blnDatoValido = False
                Exit For
            End If
            ' Nss gets no "0" prefix, so an empty Nss fails whenever _blnValidaNss is set.
            If Not IsNumeric(Me.gridColeccionPersonal.Rows(_intCont).Cells("Nss").Value.ToString) And _blnValidaNss Then
                _blnDatoValido = False
                Exit For
            End If
        Next
        '_____________________________________________________________________________________________________
        'VALIDAR CAMPOS DE "COLECCION DE VEHICULOS"
        '----------------------------------------------------------------------------------------------------
        For _intCont = 0 To Me.gridColeccionVehiculos.Rows.Count - 1
            'verificar que campo de fecha sea una fecha
            If Not IsDate(Me.gridColeccionVehiculos.Rows(_intCont).Cells("FechaVigenciaDePoliza").Value.ToString) Then
                ' Every vehicle row needs a policy date text that IsDate accepts, whatever the
                ' tramite.
                _blnDatoValido = False
                Exit For
            End If
            'verificar que los folios solo contengan datos numericos
            If Not IsNumeric("0" + Me.gridColeccionVehiculos.Rows(_intCont).Cells("Folio").Value.ToString) And _blnValidaFolio Then
                ' Same empty-folio rule as for personnel.
                _blnDatoValido = False
                Exit For
            End If
        Next

        ' The vehicle loop still runs after a personnel failure, but it can only set False again,
        ' so one bad row anywhere makes the result False.
        Return _blnDatoValido
    End Function

    ''' <summary>
    ''' Runs the checks in order: contents, dates, credential delivery, tramite and solicitud, then
    ''' grid data types. It stops at the first failure and returns the result through the function
    ''' name. On failure pstrCampos holds a message for that step, and errorProviderDocumento marks
    ''' the related controls.
    ''' </summary>
    Private Function validaDatos(ByRef pstrCampos As String) As Boolean
        'el formato unico debera de almacenar tantos objetos hijos tantas selecciones hayan hecho
        '(personal,vehiculo) dentro de la hoja de calculo
        'y solo se almacenara un elemento en las secciones ; areas y tramites
        '__________________________________________________________________________________
        'verificar que los datos de la pantalla no esten vacios
        '----------------------------------------------------------------------------------
        validaDatos = False
        ' Clears earlier error marks so that only the failing step's controls are flagged.
        limpiarMensajeroDeError()
        ' pstrCampos is passed on ByRef. The later failure branches overwrite it with their own
        ' message.
        validaDatos = validaContenidos(Me, pstrCampos)
        If (validaDatos) Then
            ' Reached only when the content check passed; its failure message is about the end
            ' date coming before the start date.
            validaDatos = validaFechas()
            If (validaDatos) Then
                ' Its failure message asks for the quantity of credentials to deliver and who
                ' receives them.
                validaDatos = validaEntregaDeCredenciales()
                If (validaDatos) Then
                    ' Same "0" prefix conversion as in validaTipoDeDatoEnGrid, so an empty combo
                    ' or option value is passed as 0. A tramite of 0 then always fails.
                    validaDatos = validaTipoDeTramite(CInt("0" & Me.cmbTipo_De_Solicitud.Value), CInt("0" & Me.optTipo_De_Tramite.Value))
                    If (validaDatos) Then
                        validaDatos = validaTipoDeDatoEnGrid()
                        If Not (validaDatos) Then
                            ' Both grids are flagged because this check does not report which grid
                            ' or row failed.
                            pstrCampos = "Verifique, algunos campos del personal o del vehiculo no corresponden al tipo de dato"
                            Me.errorProviderDocumento.SetError(Me.gridColeccionPersonal, "Verifique, tipo de datos en coleccion (Folio,Nacimiento o Nss)")
                            Me.errorProviderDocumento.SetError(Me.gridColeccionVehiculos, "Verifique, tipo de datos en coleccion (Folio,Vigencia)")
                        End If
                    Else
                        pstrCampos = "Verifique, algunos campos deben estar llenos de acuerdo a su tipo de Solicitud"
                        Me.errorProviderDocumento.SetError(Me.optTipo_De_Tramite, "Verifique, tipo de tramite")
                        Me.errorProviderDocumento.SetError(Me.grpDatosGenerales, "Verifique, datos de la empresa")
                        Me.errorProviderDocumento.SetError(Me.gridColeccionPersonal, "Verifique, datos del personal")
                        Me.errorProviderDocumento.SetError(Me.gridColeccionVehiculos, "Verifique, datos de vehiculos")
                    End If
                Else
                    pstrCampos = "Cantidad de Credenciales a Entregar, y quien Recibe"
                    Me.errorProviderDocumento.SetError(Me.lblNumeroDeCredenciales, "Verifique marcó que entrega credenciales, debe colocar la cantidad a entregar y quien recibe")
                    Me.errorProviderDocumento.SetError(Me.txtNombreQuienRecibe, "Quien recibe las credenciales")
                    Me.errorProviderDocumento.SetError(Me.txtIDCredencialAcuseRecibo, "# de Credencial")
                End If
            Else
                pstrCampos = "Fecha de Fin de Vigencia es menor a la fecha que coloco como inicio"
                Me.errorProviderDocumento.SetError(Me.dtpFechaInicioVigencia, "Verifique Fecha debe ser Menor a Fin de vigencia")
                Me.errorProviderDocumento.SetError(Me.dtpFechaFinVigencia, "Verifique Fecha debe ser Mayor al Inicio de la Vigencia")
            End If 'validaFechas
        End If 'validaContenidos
    End Function 'validaDatos
#End Region

End Class
