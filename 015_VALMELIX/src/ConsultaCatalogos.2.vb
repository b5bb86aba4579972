' Refreshes the locally cached catalog data set from the catalog web services and saves it back to
' disk. actualizaCatalogo loads catalogos.xml into the shared field dsc and calls one loader for
' each checked catalog checkbox, then a fixed set of loaders. It then writes the data set back as
' one file and also as one schema-bearing file per table, hands it to FPrincipal.DS_CATALOGOS and
' empties the temporary folders. Each loader fetches an array from a service proxy and clears and
' refills its table only when the fetch returns something, so a failed fetch keeps the rows read
' from disk. imosDivision looks up rows in IMO, so it runs after imos has filled that table.
Imports VALMELIX.WSEDIV2Catalogos
Imports System.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Xml

Partial Public Class ConsultaCatalogos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drives a full refresh. dsc must be loaded from disk before any loader runs, because loaders
    ''' replace only the tables whose fetch succeeds and the whole data set is written back at the
    ''' end.
    ''' </summary>
    Private Sub actualizaCatalogo()
        Dim chk As CheckBox
        Dim str_ruta_catalogos As String
        Dim cnt As Control
        Dim ctrl As Control

        Dim _valor As Object

        ' The same file is read here and overwritten after all loaders finish, so catalogs not
        ' refreshed in this run keep their earlier contents.
        str_ruta_catalogos = Application.StartupPath() + "\catalogos.xml"

        ' The range comes from catalogosSeleccionados() plus a fixed margin. Each handled checkbox
        ' and each fixed loader below advances the bar by one step.
        pbarProgresoGeneral.Maximum = catalogosSeleccionados() + 6

        pbarProgresoGeneral.Value = 0
        pbarProgresoGeneral.Step = 1

        'establece timeout
        WS_WSEDIV2Catalogos.Timeout = 120000

        ' ReadXml sits before the Try, so a missing or unreadable catalogos.xml raises to the
        ' caller before the wait cursor is set.
        dsc = New Catalogos
        dsc.ReadXml(str_ruta_catalogos)

        Me.Cursor = Cursors.WaitCursor

        pbarProgresoGeneral.Text = ""

        Try
            ' Only controls one level inside the form's direct children are scanned. A checkbox
            ' placed straight on the form, or nested deeper, is never seen.
            For Each cnt In Me.Controls
                For Each ctrl In cnt.Controls

                    If TypeOf (ctrl) Is CheckBox Then
                        ' chk keeps the last checkbox visited, checked or not, and the Catch below
                        ' uses its Text to name the catalog being processed.
                        chk = CType(ctrl, CheckBox)

                        If chk.Checked Then

                            ' chkSeleccion is skipped entirely, so it is never dispatched,
                            ' unchecked or counted as a step.
                            If chk.Name <> "chkSeleccion" Then
                                ' The Tag, not the Name, selects the loader. A tag that matches no
                                ' branch still reaches the uncheck and progress step below.
                                _valor = chk.Tag

                                If _valor = "CONFIGURACIONSAMM3" Then
                                    configuracionSamM3()
                                ElseIf _valor = "AREAS" Then
                                    areas()
                                ElseIf _valor = "AREAS_ALM" Then
                                    areasAlmacen()
                                ElseIf _valor = "AGENTESADUANAL" Then
                                    agentesAduanal()
                                    ' Some tags run two loaders in order; here the agent catalog
                                    ' is fetched first and its update table second.
                                    agentesAduanalActualizacion()
                                ElseIf _valor = "BUQUES" Then
                                    buques()
                                    buquesActualizacion()
                                ElseIf _valor = "BUQUESATRACADOS" Then
                                    buquesAtracados()
                                ElseIf _valor = "BUQUESFONDEADOS" Then
                                    buquesFondeados()
                                ElseIf _valor = "BUQUESOPERACION" Then
                                    buquesOperacion()
                                ElseIf _valor = "BUQUESPROGRAMADOS" Then
                                    buquesProgramados()
                                ElseIf _valor = "CONDUCTORES" Then
                                    conductores()
                                ElseIf _valor = "MUELLESDISPONIBLES" Then
                                    muellesDisponibles()
                                ElseIf _valor = "EMBALAJES" Then
                                    embalajes()
                                ElseIf _valor = "EMPRESAS" Then
                                    empresas()
                                ElseIf _valor = "EQUIPOS" Then
                                    equipos()
                                ElseIf _valor = "ESTADOSDOC" Then
                                    estadosDoc()
                                ElseIf _valor = "EMPRESA_ROL" Then
                                    empresa_rol()
                                ElseIf _valor = "EMP_TRANSPORTES" Then
                                    emp_transportes()
                                ElseIf _valor = "EMP_RECINTOS" Then
                                    emp_recintos()
                                ElseIf _valor = "EMP_MANIOBRISTAS" Then
                                    emp_maniobristas()
                                ElseIf _valor = "MANIOBRISTAS" Then
                                    maniobristas()
                                ElseIf _valor = "MARCAS" Then
                                    marcas()
                                ElseIf _valor = "MUELLES" Then
                                    muelles()
                                ElseIf _valor = "NAVIERAS" Then
                                    navieras()
                                ElseIf _valor = "PUERTO_SAM3" Then
                                    puertoSam3()
                                ElseIf _valor = "EMP_PILOTOS" Then
                                    emp_pilotos()
                                ElseIf _valor = "PRODUCTOS" Then
                                    productos()
                                ElseIf _valor = "PAISES" Then
                                    paises()
                                ElseIf _valor = "PUERTOS" Then
                                    puertos()
                                ElseIf _valor = "RECINTOS" Then
                                    recintos()
                                ElseIf _valor = "EMP_REMOLCADORES" Then
                                    emp_remolcadores()
                                ElseIf _valor = "REGIMENES" Then
                                    regimenes()
                                ElseIf _valor = "ROLESUSUARIO" Then
                                    rolesusuario()
                                ElseIf _valor = "ROLESEMPRESA" Then
                                    rolesempresa()
                                ElseIf _valor = "TIPO_DOCUMENTOS" Then
                                    tipoDocumentos()
                                ElseIf _valor = "TIPOS_CARGA" Then
                                    tiposCarga()
                                ElseIf _valor = "TIPO_CONTENEDOR" Then
                                    tiposContenedor()
                                ElseIf _valor = "TRANSPORTES" Then
                                    transportes()
                                ElseIf _valor = "IMOS" Then
                                    imos()
                                ElseIf _valor = "TIPO_ARTICULOS" Then
                                    tipoArticulos()
                                ElseIf _valor = "MODELOS" Then
                                    modelos()
                                ElseIf _valor = "DEMORAS" Then
                                    ' sucesos() runs first here, and demoras() calls sucesos()
                                    ' again after rebuilding DEMORAS, so SUCESOS is fetched twice
                                    ' for this tag.
                                    sucesos()
                                    demoras()
                                ElseIf _valor = "TIPOSMOV" Then
                                    tiposmov()

                                ElseIf _valor = "CONCEPTOSMOV" Then
                                    conceptosmov()
                                ElseIf _valor = "AREA_ACCESO" Then
                                    tipoAreasAcceso()
                                ElseIf _valor = "TIPOTRAMITE_ACCESO" Then
                                    tipoTramiteAcceso()
                                ElseIf _valor = "TIPOACCESO_PERSONAL" Then
                                    tipoAccesoPersonal()
                                ElseIf _valor = "TIPOPERSONAL_ACCESO" Then
                                    tipoPersonalAcceso()
                                ElseIf _valor = "TIPOEMPRESA_ACCESO" Then
                                    tipoEmpresaAcceso()

                                ElseIf _valor = "TIPOSOLICITUD_ACCESO" Then
                                    tipoSolicitudAcceso()
                                ElseIf _valor = "TIPOARCHIVO_ACCESO" Then
                                    tipoArchivoAcceso()
                                ElseIf _valor = "TIPOSOLICITUD_TRAMITE" Then
                                    tipoSolicitudTramiteAcceso()
                                End If
                                ' Unchecking marks the catalog as done, so a later run repeats
                                ' only the catalogs the user checks again.
                                chk.Checked = False
                                pbarProgresoGeneral.Text = "Catalogo " & chk.Text & " actualizado"
                                pbarProgresoGeneral.PerformStep()
                            End If
                        End If
                    End If

                Next
            Next
            ' Clearing chk makes errors from the fixed loaders and file writes below show only the
            ' exception text, without a catalog name.
            chk = Nothing

            ' The loaders from here down run on every refresh, whatever the checkboxes say.
            terminoCarga()
            pbarProgresoGeneral.Text = "Catalogo Termino Carga actualizado"
            pbarProgresoGeneral.PerformStep()

            emp_avituallamiento()
            pbarProgresoGeneral.Text = "Catalogo Avitualladores actualizado"
            pbarProgresoGeneral.PerformStep()

            tipoEtiquetados()
            pbarProgresoGeneral.Text = "Catalogo Tipo Etiquetados actualizado"
            pbarProgresoGeneral.PerformStep()

            tipoUnidades()
            pbarProgresoGeneral.Text = "Catalogo Tipo Unidades actualizado"
            pbarProgresoGeneral.PerformStep()

            tipoTraspaleos()
            pbarProgresoGeneral.Text = "Catalogo Tipo Traspaleos actualizado"
            pbarProgresoGeneral.PerformStep()

            tipoCombustible()
            pbarProgresoGeneral.Text = "Catalogo Tipo Combustible actualizado"
            pbarProgresoGeneral.PerformStep()

            'Agregado 11-mar-2013
            tiposBuques()
            pbarProgresoGeneral.Text = "Catalogo Tipos Buques"
            pbarProgresoGeneral.PerformStep()

            'Agergado 11-septiembre-2014
            Causas_Fondeo()
            pbarProgresoGeneral.Text = "Catalogo: Causas Fondeo"
            pbarProgresoGeneral.PerformStep()
            'Agergado 10-noviembre-2014
            emp_proveedores()
            pbarProgresoGeneral.Text = "Catalogo: Causas Proveedores"
            pbarProgresoGeneral.PerformStep()


            ' The whole data set is saved, including tables that were only read at the start and
            ' not refreshed.
            dsc.WriteXml(str_ruta_catalogos)

            ' The per-table folder is created on first use under the executable folder.
            If Not Directory.Exists(Application.StartupPath() + "\catalogos") Then
                Directory.CreateDirectory(Application.StartupPath() + "\catalogos")
            End If

            ' Each table also gets its own file named after its TableName, with the schema
            ' embedded so it can be read alone with its column types. File.Delete does nothing
            ' when the file is absent.
            For Each tbl As DataTable In dsc.Tables
                File.Delete(Application.StartupPath() + "\catalogos\" + tbl.TableName + ".xml")
                tbl.WriteXml(Application.StartupPath() + "\catalogos\" + tbl.TableName + ".xml", XmlWriteMode.WriteSchema)
            Next

            'CARGA DATASET GENERAL DEL SISTEMA
            FPrincipal.DS_CATALOGOS = New Catalogos
            ' The shared reference now points at dsc itself, so changes made through either name
            ' affect the same object; the instance created on the line above is dropped.
            FPrincipal.DS_CATALOGOS = dsc

            ' Temporary folders are emptied only after the saves succeed; an exception earlier in
            ' the Try skips this step.
            depurarTemporales()

            MsgBox("Catalogos actualizados con éxito")

            pbarProgresoGeneral.Value = 0
            pbarProgresoIndividual.Value = 0

        Catch ex As Exception
            ' chk is still set only when the failure came from inside the checkbox loop.
            If chk IsNot Nothing Then
                MsgBox(ex.Message.ToString & " en catalogo " & chk.Text)
            Else
                MsgBox(ex.Message.ToString)
            End If
        End Try
        ' The cursor is restored after both success and a caught failure.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refreshes CAUSAS_FONDEO from the second proxy, WS_WSEDIV2CatalogosEJB, passing an empty
    ''' string as its only argument; actualizaCatalogo sets no timeout on this proxy.
    ''' </summary>
    Private Sub Causas_Fondeo()

        Dim _causas_fondeo() As WSEDIV2CatalogosEJB.ClsCausasFondeo = Nothing
        Dim intentos As Integer = 0

        Try
            ' The loop runs a single pass, so the service is called once; a failed call shows a
            ' message and leaves the array Nothing.
            For intentos = 1 To 1
                Try
                    _causas_fondeo = WS_WSEDIV2CatalogosEJB.Causas_Fondeo("")
                Catch ex As Exception
                    _causas_fondeo = Nothing
                    MessageBox.Show("Problema con el catalogo: Causas de Fondeo")
                End Try
                If _causas_fondeo IsNot Nothing Then Exit For
            Next

            ' Only a non-Nothing result replaces the table, so a failed call keeps the rows loaded
            ' from catalogos.xml.
            If _causas_fondeo IsNot Nothing Then
                dsc.CAUSAS_FONDEO.Clear()
                ' Committing right after Clear resets the table's change tracking before the new
                ' rows are added.
                dsc.CAUSAS_FONDEO.AcceptChanges()

                ' Maximum is Length - 1 while the loop steps Length times; with 5 causes, Maximum
                ' is 4, and the control caps the fifth step at full.
                pbarProgresoIndividual.Maximum = _causas_fondeo.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1

                ' intentos is reused here as the row index into the fetched array.
                For intentos = 0 To _causas_fondeo.Length - 1
                    dsc.CAUSAS_FONDEO.AddCAUSAS_FONDEORow(_causas_fondeo(intentos).fondeo, _causas_fondeo(intentos).descripcion)

                    pbarProgresoIndividual.PerformStep()
                    ' Each added row is committed at once, not in a single batch at the end.
                    dsc.AcceptChanges()
                Next
            End If
            dsc.AcceptChanges()

        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo: Causas de Fondeo")
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes TIPOS_BUQUES from the EJB proxy with tipo_buq and descripcion, using the same
    ''' single-call, replace-only-on-success pattern as Causas_Fondeo.
    ''' </summary>
    Private Sub tiposBuques()

        Dim _tipos_buques() As WSEDIV2CatalogosEJB.ClsTiposBuques = Nothing
        Dim intentos As Integer = 0

        Try
            For intentos = 1 To 1
                Try
                    _tipos_buques = WS_WSEDIV2CatalogosEJB.Tipos_Buques("")
                Catch ex As Exception
                    _tipos_buques = Nothing
                    MessageBox.Show("Problema con el catalogo: Tipo de buqes")
                End Try
                If _tipos_buques IsNot Nothing Then Exit For
            Next

            ' A Nothing result, whether from a thrown call or from the service itself, leaves the
            ' current rows untouched.
            If _tipos_buques IsNot Nothing Then
                dsc.TIPOS_BUQUES.Clear()
                dsc.TIPOS_BUQUES.AcceptChanges()

                pbarProgresoIndividual.Maximum = _tipos_buques.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1

                ' The bar follows the same Length - 1 rule; for 3 ship types, Maximum is 2.
                For intentos = 0 To _tipos_buques.Length - 1
                    dsc.TIPOS_BUQUES.AddTIPOS_BUQUESRow(_tipos_buques(intentos).tipo_buq, _tipos_buques(intentos).descripcion)

                    pbarProgresoIndividual.PerformStep()
                    dsc.AcceptChanges()
                Next
            End If
            dsc.AcceptChanges()

        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo: Tipo de buqes")
        End Try

    End Sub

    ''' <summary>
    ''' Moves every file under ANEXOS and then FIRMADO, subfolders included, to the recycle bin,
    ''' resizing the individual bar for each folder.
    ''' </summary>
    Private Sub depurarTemporales()
        Dim _archivo As Object = Nothing
        Dim _total As Integer = 0

        ' The empty Catch at the end swallows every error; a missing ANEXOS folder, for instance,
        ' ends the cleanup before FIRMADO is touched.
        Try

            ' The file list is read once to count and again to delete; with 12 files, Maximum is
            ' 12 and each deletion adds one step.
            _total = My.Computer.FileSystem.GetFiles(Application.StartupPath + "\ANEXOS", FileIO.SearchOption.SearchAllSubDirectories, "*.*").Count

            pbarProgresoIndividual.Maximum = _total
            pbarProgresoIndividual.Value = 0
            pbarProgresoIndividual.Step = 1

            For Each _archivo In My.Computer.FileSystem.GetFiles(Application.StartupPath + "\ANEXOS", FileIO.SearchOption.SearchAllSubDirectories, "*.*")

                ' OnlyErrorDialogs shows the system dialog only when a deletion fails, and
                ' DoNothing means cancelling that dialog raises no exception.
                My.Computer.FileSystem.DeleteFile( _
                            _archivo.ToString, _
                             Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                             Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin, _
                             Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

                pbarProgresoIndividual.PerformStep()
            Next

            'DEPURA LOS FIRMADOS
            _total = My.Computer.FileSystem.GetFiles(Application.StartupPath + "\FIRMADO", FileIO.SearchOption.SearchAllSubDirectories, "*.*").Count

            ' The bar is reset so FIRMADO's progress starts from zero against its own file count.
            pbarProgresoIndividual.Maximum = _total
            pbarProgresoIndividual.Value = 0
            pbarProgresoIndividual.Step = 1

            For Each _archivo In My.Computer.FileSystem.GetFiles(Application.StartupPath + "\FIRMADO", FileIO.SearchOption.SearchAllSubDirectories, "*.*")

                My.Computer.FileSystem.DeleteFile( _
                            _archivo.ToString, _
                             Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, _
                             Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin, _
                             Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

                pbarProgresoIndividual.PerformStep()
            Next

        Catch ex As Exception

        End Try


    End Sub



    ''' <summary>
    ''' Closes the form; nothing from an unfinished refresh is saved here.
    ''' </summary>
    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Rebuilds IMO and then, through imosDivision, IMODIVISION, whose rows reference IMO rows.
    ''' </summary>
    Private Sub imos()
        Dim _imos() As WSEDIV2Catalogos.Imo = Nothing
        ' The divisions are copied before anything is cleared, so they can be merged back if the
        ' rebuilt table ends up empty.
        Dim _divisiones_previas As DataTable = dsc.IMODIVISION.Copy()
        Dim intentos As Integer = 0

        Try
            ' Single pass again; Exit For here sits inside the Try and only skips the rest of that
            ' one pass.
            For intentos = 1 To 1
                Try
                    _imos = WS_WSEDIV2Catalogos.Imos
                    If _imos IsNot Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    _imos = Nothing
                    MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": IMOS")
                End Try
            Next

            If _imos IsNot Nothing Then
                ' IMODIVISION is emptied before IMO so that no division row is left pointing at a
                ' removed IMO row.
                dsc.IMODIVISION.Clear()
                dsc.AcceptChanges()

                dsc.IMO.Clear()
                dsc.AcceptChanges()

                pbarProgresoIndividual.Maximum = _imos.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1

                For intentos = 0 To _imos.Length - 1
                    ' nidimo is converted with CInt to become the IMO key; the third column is
                    ' filled with an empty string.
                    dsc.IMO.AddIMORow(CInt(_imos(intentos).nidimo), _imos(intentos).descripcion, "")

                    pbarProgresoIndividual.PerformStep()
                    dsc.IMO.AcceptChanges()
                Next
                dsc.IMO.AcceptChanges()

            End If

            ' imosDivision runs even when the IMO fetch failed, matching divisions against
            ' whatever IMO rows remain.
            imosDivision()
            ' If the division table is empty afterwards, for example when imos cleared it but the
            ' division fetch failed, the earlier snapshot is merged back.
            If dsc.IMODIVISION.Rows.Count = 0 Then dsc.IMODIVISION.Merge(_divisiones_previas)

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": IMOS")
        End Try
    End Sub

    ''' <summary>
    ''' Refills IMODIVISION, linking each division to its parent row in IMO by IMO number.
    ''' </summary>
    Private Sub imosDivision()
        Dim _imos_division() As WSEDIV2Catalogos.ImoDivision = Nothing
        Dim intentos As Integer = 0
        Dim dtrRow() As DataRow
        Try
            For intentos = 1 To 1
                Try
                    _imos_division = WS_WSEDIV2Catalogos.ImosDivision
                    If _imos_division IsNot Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    _imos_division = Nothing
                    MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": IMOS DIVISION")
                End Try
            Next

            If _imos_division IsNot Nothing Then
                dsc.IMODIVISION.Clear()
                dsc.AcceptChanges()

                pbarProgresoIndividual.Maximum = _imos_division.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1

                For intentos = 0 To _imos_division.Length - 1
                    ' The parent is found by a filter expression, so nidimo 7 gives "IMO = 7".
                    ' With no match, dtrRow(0) throws, the outer Catch shows the message, and the
                    ' remaining divisions are not added.
                    dtrRow = dsc.IMO.Select("IMO = " & _imos_division(intentos).nidimo.ToString)

                    ' nid becomes an Integer and nidimodivision a Double; the last two columns get
                    ' an empty string and False.
                    dsc.IMODIVISION.AddIMODIVISIONRow(CInt(_imos_division(intentos).nid), CType(dtrRow(0), Catalogos.IMORow), _
                                                      CDbl(_imos_division(intentos).nidimodivision), _
                                                      _imos_division(intentos).descripcion, "", False)

                    pbarProgresoIndividual.PerformStep()
                    dsc.IMODIVISION.AcceptChanges()
                Next
                dsc.IMODIVISION.AcceptChanges()

            End If

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": IMOS DIVISION")
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes MODELOS from marca, modelo and desc_modelo, replacing the table only when the
    ''' service returns an array.
    ''' </summary>
    Private Sub modelos()
        Dim _modelos() As WSEDIV2Catalogos.Modelo = Nothing
        Dim intentos As Integer

        Try
            For intentos = 1 To 1
                Try
                    _modelos = WS_WSEDIV2Catalogos.Modelo
                    If _modelos IsNot Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    _modelos = Nothing
                    MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": MODELOS")
                End Try
            Next

            ' A failed or empty fetch keeps the models read from catalogos.xml.
            If _modelos IsNot Nothing Then
                dsc.MODELOS.Clear()
                dsc.AcceptChanges()

                pbarProgresoIndividual.Maximum = _modelos.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1

                For intentos = 0 To _modelos.Length - 1
                    dsc.MODELOS.AddMODELOSRow(_modelos(intentos).marca, _modelos(intentos).modelo, _modelos(intentos).desc_modelo)

                    pbarProgresoIndividual.PerformStep()
                    dsc.MODELOS.AcceptChanges()
                Next
                dsc.MODELOS.AcceptChanges()

            End If

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": MODELOS")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds DEMORAS and then SUCESOS, restoring the earlier SUCESOS rows if the rebuilt table
    ''' comes out empty.
    ''' </summary>
    Private Sub demoras()
        Dim _demoras() As WSEDIV2Catalogos.Demoras = Nothing
        ' The SUCESOS snapshot is taken before either table is cleared.
        Dim _sucesos_previos As DataTable = dsc.SUCESOS.Copy()
        Dim intentos As Integer

        Try
            For intentos = 1 To 1
                Try
                    _demoras = WS_WSEDIV2Catalogos.Demoras
                    If _demoras IsNot Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    _demoras = Nothing
                    MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": DEMORAS")
                End Try
            Next

            If _demoras IsNot Nothing Then
                ' SUCESOS is emptied before DEMORAS because each suceso row carries a Demora
                ' value; both are rebuilt in this method.
                dsc.SUCESOS.Clear()
                dsc.AcceptChanges()

                dsc.DEMORAS.Clear()
                dsc.AcceptChanges()

                pbarProgresoIndividual.Maximum = _demoras.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1

                For intentos = 0 To _demoras.Length - 1
                    ' Each delay row stores the code Demora and the text DescDemora.
                    dsc.DEMORAS.AddDEMORASRow(_demoras(intentos).Demora, _demoras(intentos).DescDemora)

                    pbarProgresoIndividual.PerformStep()
                    dsc.DEMORAS.AcceptChanges()
                Next
                dsc.DEMORAS.AcceptChanges()

            End If

            ' sucesos() runs even if the DEMORAS fetch failed, refreshing SUCESOS on its own.
            sucesos()
            ' An empty SUCESOS after the refresh, for example when its fetch failed after the
            ' clear above, brings back the snapshot.
            If dsc.SUCESOS.Rows.Count = 0 Then dsc.SUCESOS.Merge(_sucesos_previos)

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": DEMORAS")
        End Try
    End Sub

    ''' <summary>
    ''' Refills SUCESOS with each event's delay code, event code, description and Deducible flag,
    ''' replacing the table only when the fetch returns an array.
    ''' </summary>
    Private Sub sucesos()
        Dim _sucesos() As WSEDIV2Catalogos.Sucesos = Nothing
        Dim intentos As Integer

        Try
            For intentos = 1 To 1
                Try
                    _sucesos = WS_WSEDIV2Catalogos.Sucesos
                    If _sucesos IsNot Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    _sucesos = Nothing
                    MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": SUCESOS")
                End Try
            Next

            If _sucesos IsNot Nothing Then
                dsc.SUCESOS.Clear()
                dsc.AcceptChanges()

                pbarProgresoIndividual.Maximum = _sucesos.Length - 1
                pbarProgresoIndividual.Value = 0
                pbarProgresoIndividual.Step = 1

                ' intentos serves as the row index, and the four columns are copied in the order
                ' the service fields are listed.
                For intentos = 0 To _sucesos.Length - 1
                    dsc.SUCESOS.AddSUCESOSRow(_sucesos(intentos).Demora, _
                                              _sucesos(intentos).Suceso, _
                                              _sucesos(intentos).DescSuceso, _
                                              _sucesos(intentos).Deducible)

                    pbarProgresoIndividual.PerformStep()
                    dsc.SUCESOS.AcceptChanges()
                Next
                dsc.SUCESOS.AcceptChanges()

            End If

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion + ": SUCESOS")
        End Try
    End Sub


End Class
