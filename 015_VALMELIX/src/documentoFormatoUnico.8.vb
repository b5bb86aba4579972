' Handles the request-type choice, per-row personnel lookup, attachment viewing and bulk CSV
' import for this form. Changing the request type clears the auxiliary dataset tables, rebuilds
' the procedure options from the catalogs, shows the matching tabs and calls configurarGrid to set
' column visibility. Editing a Curp cell in the personnel grid queries the web service and fills
' the rest of that row. Double-clicking an attachment row in either grid opens its content
' remotely by a pipe-separated group key or from a local path. obtenerDocumentoDeWsLocal downloads
' attachment bytes to disk, and cargaArchivo appends CSV lines to the personnel or vehicle table.
Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the request type changes. It discards previously captured data, reloads the
    ''' procedure options, and resets the tabs before showing only those that fit the new type.
    ''' </summary>
    Private Sub cmbTipo_De_Solicitud_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipo_De_Solicitud.ValueChanged
        Dim dtbTipoSolicitud As DataRow = Nothing
        Dim dtbTipoTramite As DataRow = Nothing

        Dim rowTiposolicitud As DataRow() = Nothing
        Dim rowTipotramite As DataRow() = Nothing

        dtbTipoSolicitud = Nothing
        rowTiposolicitud = Nothing

        ' The five auxiliary tables are emptied only when one of the two grids has rows. If both
        ' grids are empty, ARCHIVOS is left as it is even if it holds rows.
        If gridColeccionPersonal.Rows.Count > 0 Or gridColeccionVehiculos.Rows.Count > 0 Then

                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Clear()
                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.AcceptChanges()
                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Clear()
                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()
                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Clear()
                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AcceptChanges()
                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.Clear()
                Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()
                Me.DS_AuxDoctoFormatoUnico.ARCHIVOS.Clear()
                Me.DS_AuxDoctoFormatoUnico.ARCHIVOS.AcceptChanges()

        End If

        ' Inicializa el combo 
        optTipo_De_Tramite.Items.Clear()

        ' Two-level catalog lookup: the request-type link table gives procedure ids, and each id
        ' is looked up in TIPOTRAMITE_ACCESO. For a request value of 2 the first filter is
        ' "NIDTIPOSOLICITUD='2'", and every linked procedure adds one item with NID as value and
        ' NOMBRE as text.
        rowTiposolicitud = Mod_valmelix.FPrincipal.DS_CATALOGOS.TIPOSOLICITUD_TRAMITE.Select("NIDTIPOSOLICITUD='" + cmbTipo_De_Solicitud.Value + "'")

        For Each dtbTipoSolicitud In rowTiposolicitud
            rowTipotramite = Mod_valmelix.FPrincipal.DS_CATALOGOS.TIPOTRAMITE_ACCESO.Select("NID='" + dtbTipoSolicitud("NIDTIPOTRAMITE") + "'")
            For Each dtbTipoTramite In rowTipotramite
                optTipo_De_Tramite.Items.Add(dtbTipoTramite("NID"), dtbTipoTramite("NOMBRE"))
            Next
        Next
        ' Defaults applied before the type switch: the info group is disabled and both tabs are
        ' hidden. A value other than 1, 2 or 3 therefore leaves only the attachments tab visible.
        grpCuerpoInfo1.Enabled = False
        utabPersonal.Tab.Visible = False
        utabVehiculos.Tab.Visible = False
        utabAnexos.Visible = True


        ' Prefixing "0" lets an empty selection convert to 0 instead of failing. For example, "3"
        ' becomes "03", and CInt turns that into 3.
        Call configurarGrid("0" & cmbTipo_De_Solicitud.Value)

            ' Type 1 shows personnel and type 2 shows vehicles. Type 3 shows both tabs, enables
            ' grpCuerpoInfo1 and selects personnel.
            If CInt("0" & cmbTipo_De_Solicitud.Value) = 1 Then
                utabPersonal.Tab.Visible = True
                utabPersonal.Tab.Selected = True
            ElseIf CInt("0" & cmbTipo_De_Solicitud.Value) = 2 Then
                utabVehiculos.Tab.Visible = True
                utabVehiculos.Tab.Selected = True
            ElseIf CInt("0" & cmbTipo_De_Solicitud.Value) = 3 Then
                grpCuerpoInfo1.Enabled = True
                utabPersonal.Tab.Visible = True
                utabVehiculos.Tab.Visible = True

                utabPersonal.Tab.Selected = True
            End If


    End Sub

    ''' <summary>
    ''' Every column's visibility is set to a baseline first, so hiding from an earlier type never
    ''' carries over. The vehicle grid gets the same layout for any type. Ptda is always hidden in
    ''' both grids.
    ''' </summary>
    Private Sub configurarGrid(ByVal pintTipoDeSolicitud As Integer)
        ' Configurando grid de Vehiculos
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("Ptda").Hidden = True
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("NombreMarca").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("NombreModelo").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("Vin").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("Folio").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("FechaVigenciaDePoliza").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("Poliza").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("Placa").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("Color").Hidden = False
        gridColeccionVehiculos.DisplayLayout.Bands(0).Columns("Observaciones").Hidden = False

        ' Configurando grid de Personal
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Ptda").Hidden = True
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("TipoPersonal").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("NombreTipoPersonal").Hidden = True
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("TipoAcceso").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("NombreTipoAcceso").Hidden = True
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Nombre").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("ApellidoPaterno").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("ApellidoMaterno").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Rfc").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Curp").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Nss").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("FechaDeNacimiento").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Folio").Hidden = False
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("IDCredencial").Hidden = False

        ' The spreadsheet-load button is hidden by default and turned back on only for type 3.
        btnXlsLoadPersonal.Visible = False
        ' Folio and IDCredencial are hidden for types 1, 2 and 3 and stay visible only for other
        ' values such as 0. Type 3 also hides the type, access, Rfc, Curp and birth-date columns.
        If pintTipoDeSolicitud = 1 Then
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Folio").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("IDCredencial").Hidden = True
        ElseIf pintTipoDeSolicitud = 2 Then
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Folio").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("IDCredencial").Hidden = True
        ElseIf pintTipoDeSolicitud = 3 Then
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("TipoPersonal").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("TipoAcceso").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Rfc").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Curp").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("FechaDeNacimiento").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Folio").Hidden = True
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("IDCredencial").Hidden = True

            btnXlsLoadPersonal.Visible = True
            btnXlsLoadPersonal.Enabled = True


        End If

    End Sub

    ''' <summary>
    ''' Folio and IDCredencial are visible only while the box is checked. This overrides whatever
    ''' configurarGrid chose, until the next request-type change calls it again.
    ''' </summary>
    Private Sub chkEntregaCredencial_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEntregaCredencial.CheckedChanged
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Folio").Hidden = True
        gridColeccionPersonal.DisplayLayout.Bands(0).Columns("IDCredencial").Hidden = True
        If chkEntregaCredencial.Checked = True Then
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("Folio").Hidden = False
            gridColeccionPersonal.DisplayLayout.Bands(0).Columns("IDCredencial").Hidden = False
        End If
    End Sub
    ''' <summary>
    ''' CellChange fires during editing, so Text holds the value still being typed. The web service
    ''' is called only at the moment the Curp text is exactly 18 characters long; shorter or longer
    ''' text does nothing.
    ''' </summary>
    Private Sub gridColeccionPersonal_CellChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles gridColeccionPersonal.CellChange

        Dim objInformacionPersonal As WSEDIV2ControlEJB.ClsEmpresaPersonalAcceso

        Dim celdaActiva As Infragistics.Win.UltraWinGrid.UltraGridCell = Nothing
        Dim columnaActiva As Infragistics.Win.UltraWinGrid.UltraGridColumn = Nothing

        Dim cliente As Infragistics.Win.ValueListItem
        Dim lista As Infragistics.Win.ValueList
        Dim pstrCurp As String = ""

        objInformacionPersonal = Nothing

        celdaActiva = sender.ActiveCell

        If Not celdaActiva Is Nothing Then
            columnaActiva = celdaActiva.Column
            If Not columnaActiva Is Nothing Then
                If columnaActiva.Key = "Curp" Then
                    pstrCurp = celdaActiva.Text
                    If pstrCurp.Length = 18 Then
                        Try
                            ' The lookup uses "CURP" as the key type, and only the first element
                            ' of personalAcceso is used to fill the active row. Any exception,
                            ' such as an empty result array, is discarded inside the Try. That
                            ' exception comes before any cell is written, so the row stays
                            ' unchanged.
                            objInformacionPersonal = WS_WSEDIV2ControlEJB.FormatoUnicoPersonalAcceso(pstrCurp, "CURP")
                            If objInformacionPersonal Is Nothing = False Then
                                gridColeccionPersonal.ActiveRow.Cells("ApellidoMaterno").Value = objInformacionPersonal.personalAcceso(0).apmaternoPer
                                gridColeccionPersonal.ActiveRow.Cells("ApellidoPaterno").Value = objInformacionPersonal.personalAcceso(0).appaternoPer
                                gridColeccionPersonal.ActiveRow.Cells("IDCredencial").Value = objInformacionPersonal.personalAcceso(0).folioProx
                                gridColeccionPersonal.ActiveRow.Cells("Rfc").Value = objInformacionPersonal.personalAcceso(0).rfcPer
                                gridColeccionPersonal.ActiveRow.Cells("FechaDeNacimiento").Value = objInformacionPersonal.personalAcceso(0).fechanacPer
                                gridColeccionPersonal.ActiveRow.Cells("Folio").Value = objInformacionPersonal.personalAcceso(0).numeroFol
                                gridColeccionPersonal.ActiveRow.Cells("Nombre").Value = objInformacionPersonal.personalAcceso(0).nombrePer
                                gridColeccionPersonal.ActiveRow.Cells("Nss").Value = objInformacionPersonal.personalAcceso(0).imssPer

                                ' The warning about an existing employer appears only when the
                                ' selected procedure option shows "Alta" and has data value 1.
                                lista = Me.optTipo_De_Tramite.ValueList
                                cliente = lista.SelectedItem
                                If cliente.DisplayText = "Alta" And cliente.DataValue = 1 Then
                                    MsgBox("Personal registrado con empresa " & objInformacionPersonal.nombreEmp & vbCrLf & "Solicitar Baja de acuerdo con la regla X.Y de Operación", MsgBoxStyle.Information)
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Reads the cells of the double-clicked row. Values are collected only when that row belongs
    ''' to the personnel attachments child band, so double-clicking a parent personnel row opens
    ''' nothing.
    ''' </summary>
    Private Sub gridColeccionPersonal_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridColeccionPersonal.DoubleClickRow

        Dim celActiva As Infragistics.Win.UltraWinGrid.UltraGridCell = Nothing
        Dim colCeldas As Infragistics.Win.UltraWinGrid.CellsCollection = Nothing

        Dim pstrDescripcionArchivo As String = ""
        Dim pstrStoragename As String = ""
        Dim pstrTipoDeArchivo As String = ""
        Dim pstrIdArchivo As String = ""
        Dim pstrFormatoUnicoPersonal As String = ""
        Dim pstrPersonalPTDA As String = ""

        celActiva = Nothing
        colCeldas = Nothing
        pstrDescripcionArchivo = ""
        pstrStoragename = ""
        pstrTipoDeArchivo = ""
        pstrIdArchivo = ""
        pstrFormatoUnicoPersonal = ""
        pstrPersonalPTDA = ""

        colCeldas = gridColeccionPersonal.ActiveRow.Cells
        For Each celActiva In colCeldas
            If celActiva.Band.Key = "FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO" Then
                If celActiva.Column.Key = "Nombre" Then
                    pstrDescripcionArchivo = celActiva.Value
                ElseIf celActiva.Column.Key = "NombreTipoDeArchivo" Then
                    pstrTipoDeArchivo = celActiva.Value
                Else
                    ' The Archivo column is skipped without being read. The remaining keys supply
                    ' the parent Ptda, the file id and the local path.
                    If celActiva.Column.Key = "Archivo" Then
                        Continue For
                    ElseIf celActiva.Column.Key = "PersonalPtda" Then
                        pstrPersonalPTDA = celActiva.Value
                    ElseIf celActiva.Column.Key = "Nid" Then
                        pstrIdArchivo = celActiva.Value
                    ElseIf celActiva.Column.Key = "DireccionLocal" Then
                        pstrStoragename = celActiva.Value
                    End If
                End If
            End If
        Next

        ' Remote mode "E" needs a description, a parent Ptda and a file id. With file id 15, Ptda
        ' 2 and form Nid 40, the key becomes "FORMATOUNICO|PERSONAL|15|2|40". Otherwise a local
        ' path, if present, opens in mode "L" with no key.
        If pstrDescripcionArchivo <> "" And pstrPersonalPTDA <> "" And pstrIdArchivo <> "" Then
            pstrFormatoUnicoPersonal = "FORMATOUNICO|PERSONAL|" + pstrIdArchivo + "|" + pstrPersonalPTDA + "|" + gobjFormatoUnico.Nid
            Call mostrarContenidoDeArchivo(Me.ParentForm, gobjDocumento, pstrDescripcionArchivo, "Contenido de Archivo", False, "E", pstrFormatoUnicoPersonal)
        ElseIf pstrStoragename <> "" Then
            Call mostrarContenidoDeArchivo(Me, gobjDocumento, pstrStoragename, "Contenido de Archivo", False, "L", "")

        End If

    End Sub

    ''' <summary>
    ''' Downloads one attachment and writes it to the ANEXOS folder under the application root,
    ''' returning the written path. The bytes are also returned through the ByRef pbtArchivo. If
    ''' nothing is downloaded, the return value stays "".
    ''' </summary>
    Function obtenerDocumentoDeWsLocal(ByRef pbtArchivo As Object, _
                                       ByVal pstrNidArchivo As String, _
                                       ByVal pstrNombreDeArchivo As String, _
                                       ByVal pstrTipo As String, _
                                       ByVal pstrPadre As String) As String
        Dim lngInd As Integer
        Dim pstrDirectorio As String = ""
        Dim pstrStorageName As String = ""
        Dim pstrGrupoDeArchivo As String = ""

        Try
            ' The loop runs exactly once, so there is a single download attempt. Exit For only
            ' leaves early once bytes arrive.
            For lngInd = 1 To 1
                Try
                    pstrStorageName = ""
                    ' The group key has the form FORMATOUNICO|type|parent|form Nid. A non-numeric
                    ' file id makes CLng throw, and the inner Catch turns that into Nothing.
                    pstrGrupoDeArchivo = "FORMATOUNICO|" + pstrTipo + "|" + pstrPadre + "|" + gobjFormatoUnico.Nid

                    pbtArchivo = WS_WSEDIV2ControlEJB.ObtieneAnexos(CLng(pstrNidArchivo), pstrGrupoDeArchivo)
                    If Not pbtArchivo Is Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    pbtArchivo = Nothing
                End Try
            Next

            If Not pbtArchivo Is Nothing Then
                ' The target is PAR_DIRECTORIOROOT, then "\ANEXOS\", then the given file name.
                pstrDirectorio = PAR_DIRECTORIOROOT & "\ANEXOS\"
                pstrDirectorio = pstrDirectorio & pstrNombreDeArchivo

                ' An existing file with the same name is deleted first. If it is locked, the outer
                ' Catch shows the error, but the already-built path is still returned.
                If existeArchivo(pstrDirectorio) Then
                    BorrarArchivo(pstrDirectorio)
                End If

                System.IO.File.WriteAllBytes(pstrDirectorio, DirectCast(pbtArchivo, Byte()))
            End If
        Catch ex As Exception
            MessageBox.Show("Problemas al desacargar el Archivo, verifique que no se" & vbCrLf & "encuentre abierto con anterioridad [obtenerDocumentoDeWs]", "TALMERO-PORT", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Return pstrDirectorio
    End Function

    Private Sub gridColeccionPersonal_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridColeccionPersonal.MouseClick

    End Sub

    ''' <summary>
    ''' Same flow as the personnel double-click, but it runs only when the user's company id is "1";
    ''' for any other company nothing happens. Here pstrPersonalPTDA holds the VehiculoPtda value,
    ''' and the remote key uses VEHICULO.
    ''' </summary>
    Private Sub gridColeccionVehiculos_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridColeccionVehiculos.DoubleClickRow
        Dim celActiva As Infragistics.Win.UltraWinGrid.UltraGridCell = Nothing
        Dim colCeldas As Infragistics.Win.UltraWinGrid.CellsCollection = Nothing


        Dim pstrDescripcionArchivo As String = ""
        Dim pstrStoragename As String = ""
        Dim pstrTipoDeArchivo As String = ""
        Dim pstrIdArchivo As String = ""
        Dim pstrFormatoUnicoVehiculo As String = ""
        Dim pstrPersonalPTDA As String = ""


        celActiva = Nothing
        colCeldas = Nothing
        pstrDescripcionArchivo = ""
        pstrStoragename = ""
        pstrTipoDeArchivo = ""
        pstrIdArchivo = ""
        pstrFormatoUnicoVehiculo = ""
        pstrPersonalPTDA = ""

        If PAR_DatosUsuario.nidempresa = "1" Then
            colCeldas = gridColeccionVehiculos.ActiveRow.Cells
            For Each celActiva In colCeldas
                If celActiva.Band.Key = "FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO" Then
                    If celActiva.Column.Key = "Nombre" Then
                        pstrDescripcionArchivo = celActiva.Value
                    ElseIf celActiva.Column.Key = "NombreTipoDeArchivo" Then
                        pstrTipoDeArchivo = celActiva.Value
                    Else
                        If celActiva.Column.Key = "Archivo" Then
                            Continue For
                        ElseIf celActiva.Column.Key = "VehiculoPtda" Then
                            pstrPersonalPTDA = celActiva.Value
                        ElseIf celActiva.Column.Key = "Nid" Then
                            pstrIdArchivo = celActiva.Value
                        ElseIf celActiva.Column.Key = "DireccionLocal" Then
                            pstrStoragename = celActiva.Value
                        End If
                    End If

                End If
            Next

            ' With file id 15, vehicle Ptda 2 and form Nid 40, the key becomes
            ' "FORMATOUNICO|VEHICULO|15|2|40".
            If pstrDescripcionArchivo <> "" And pstrPersonalPTDA <> "" And pstrIdArchivo <> "" Then
                pstrFormatoUnicoVehiculo = "FORMATOUNICO|VEHICULO|" + pstrIdArchivo + "|" + pstrPersonalPTDA + "|" + gobjFormatoUnico.Nid
                Call mostrarContenidoDeArchivo(Me.ParentForm, gobjDocumento, pstrDescripcionArchivo, "Contenido de Archivo", False, "E", pstrFormatoUnicoVehiculo)
            ElseIf pstrStoragename <> "" Then
                Call mostrarContenidoDeArchivo(Me, gobjDocumento, pstrStoragename, "Contenido de Archivo", False, "L", "")
            End If

        End If

    End Sub

    Private Sub gridColeccionVehiculos_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridColeccionVehiculos.MouseClick

    End Sub

    ''' <summary>
    ''' Checks every personnel row and shows one message for each row whose validarCurp cell reads
    ''' "1".
    ''' </summary>
    Private Sub btnValidarCurp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lngInd As Integer = 0

        For lngInd = 0 To gridColeccionPersonal.Rows.Count - 1
            If gridColeccionPersonal.Rows(lngInd).Cells("validarCurp").Value.ToString = "1" Then
                MsgBox("Validando Curp")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Imports a comma-separated file into the personnel or vehicle table, depending on
    ''' pstrTipoRegistros. Any other value reads the file but adds no rows.
    ''' </summary>
    Private Sub cargaArchivo(ByVal pstrTipoRegistros As String, ByVal pstrRuta As String)

        Dim lngInd As Integer
        Dim sArr() As String
        Dim stmArrInput As System.IO.StreamReader = Nothing
        Dim strLinea As String

        lngInd = 0

        Me.Cursor = Cursors.WaitCursor

        Try
        stmArrInput = New System.IO.StreamReader(pstrRuta)
        If Not stmArrInput Is Nothing Then
            ' The progress bar starts at 1 and advances one step per data line.
            pbarProgreso.Value = 1

            strLinea = stmArrInput.ReadLine()
            ' The first line read is a header and is discarded. The second ReadLine loads the
            ' first data line.
            strLinea = stmArrInput.ReadLine() 'para brincar el encabezado

            ' Row ids are lngInd + 1, so the first data line gets "2", the second "3", and so on.
            lngInd = 1
            ' ReadLine returns Nothing at the end of the file. Comparing a String to Nothing
            ' treats it as "", so an empty line also ends the import.
            While strLinea <> Nothing
                sArr = strLinea.Split(","c)

                If pstrTipoRegistros = "Personal" Then
                    gblnSeModificoPersonal = True
                    ' Each personnel line needs at least four fields. Fields 0–2 go to the name
                    ' slots and field 3 to the later slot, all trimmed and upper-cased, with fixed
                    ' values for the others. Fewer fields raise an exception that only the Finally
                    ' block sees, so it propagates to the caller.
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AddFORMATOUNICOPERSONALRow((lngInd + 1).ToString(), "3", "", "2", "", Trim(sArr(0).ToUpper), Trim(sArr(1).ToUpper), Trim(sArr(2).ToUpper), "", "", Trim(sArr(3).ToUpper), "", "0", "0")
                ElseIf pstrTipoRegistros = "Vehiculo" Then
                    gblnSeModificoVehiculos = True
                    ' Each vehicle line needs nine fields. If the fourth field is empty it is
                    ' stored as "0"; every other field is trimmed and upper-cased.
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AddFORMATOUNICOVEHICULOSRow((lngInd + 1).ToString(), Trim(sArr(0).ToUpper), Trim(sArr(1).ToUpper), Trim(sArr(2).ToUpper), IIf(Trim(sArr(3).ToUpper) = "", "0", Trim(sArr(3).ToUpper)), Trim(sArr(4).ToUpper), Trim(sArr(5).ToUpper), Trim(sArr(6).ToUpper), Trim(sArr(7).ToUpper), Trim(sArr(8).ToUpper))
                End If

                strLinea = stmArrInput.ReadLine()
                pbarProgreso.PerformStep()
                lngInd = lngInd + 1
            End While

            ' Both tables are accepted whatever the import type, so the imported rows end up
            ' Unchanged rather than Added.
            DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()
            DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()

            stmArrInput.Close()

            ' The success message appears only after the whole file has been read without an
            ' exception.
            MsgBox("Archivo cargado con éxito")
        End If

        Finally
            ' Runs on success and on failure, closing the reader and restoring the cursor. Closing
            ' a reader that is already closed is allowed, so the earlier Close does no harm.
            If Not stmArrInput Is Nothing Then stmArrInput.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
