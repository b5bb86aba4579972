' Handles events for the form's vessel documentation group. It moves rows from the operations,
' maniobrista and naviera grids into their matching selection tables in DS_AuxDoctoAvisoArribo. It
' attaches files as byte arrays to ARCHIVOS_SELECT and steps through the parent's document list.
' It also saves the invoice client locally and stores a template. Each edit of a selection sets
' its own gblnSeModificaron flag so later code can tell what changed. gintPosicion is shared by
' both navigation routines as the index into gobjParent.glstDocumentos.
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win

Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

#Region "Eventos de la forma"
#Region "Eventos del grupo Documentacion del buque"
    ''' <summary>
    ''' Selecting the whole text on focus lets the user overwrite the current value by typing; the
    ''' two handlers below do the same for their fields.
    ''' </summary>
    Private Sub txtDescargaPrevImpotacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescarga_Prevista_Impo.GotFocus
        txtDescarga_Prevista_Impo.SelectAll()
    End Sub

    Private Sub txtTonEstimadoExportacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTonelaje_Estimado_Expo.GotFocus
        txtTonelaje_Estimado_Expo.SelectAll()
    End Sub

    Private Sub txtCarga_Prevista_Expo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCarga_Prevista_Expo.GotFocus
        txtCarga_Prevista_Expo.SelectAll()
    End Sub

    ''' <summary>
    ''' An emptied vessel name also clears txtIdBuque, so no id stays attached to a name that is
    ''' gone.
    ''' </summary>
    Private Sub txtBuque_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombre_Buque.LostFocus
        If txtNombre_Buque.Text = "" Then
            txtIdBuque.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected operation only when the grid has rows and an active row. Delete(False)
    ''' removes it without a confirmation prompt, and the flag records that the operation selection
    ''' changed.
    ''' </summary>
    Private Sub btnOperIzquierda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOperIzquierda.Click
        If gridSeleccion_Operaciones_Buque.Rows.Count > 0 Then
            If Not gridSeleccion_Operaciones_Buque.ActiveRow Is Nothing Then
                gridSeleccion_Operaciones_Buque.ActiveRow.Delete(False)
                gblnSeModificaronOperaciones = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the active operation row into BUQUEOPERACION_SELECT unless its NID is already
    ''' selected. With no active row, reading ActiveRow.Cells raises an exception, which is caught
    ''' and shown as a message box.
    ''' </summary>
    Private Sub btnOperDerecha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOperDerecha.Click
        Dim nId As String = ""
        Dim descripcion As String = ""
        Dim Cbaja As String = ""
        Dim requiere_maniobrista As String = ""
        Dim i As Integer = 0
        Dim esta As Boolean = False

        Try
            nId = gridOperacionesBuque.ActiveRow.Cells("NID").Value.ToString()
            descripcion = gridOperacionesBuque.ActiveRow.Cells("DESCRIPCION").Value.ToString()
            Cbaja = gridOperacionesBuque.ActiveRow.Cells("CBAJA").Value.ToString()
            requiere_maniobrista = gridOperacionesBuque.ActiveRow.Cells("REQUIERE_MANIOBRISTA").Value.ToString()

            ' Linear scan of the selection grid by NID. On a match nothing is added and
            ' gblnSeModificaronOperaciones keeps its value.
            For i = 0 To gridSeleccion_Operaciones_Buque.Rows.Count - 1 Step 1
                If nId = gridSeleccion_Operaciones_Buque.Rows(i).Cells("NID").Value Then
                    esta = True
                    Exit For
                End If
            Next
            If Not esta Then
                DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AddBUQUEOPERACION_SELECTRow(nId, descripcion, Cbaja, requiere_maniobrista)
                ' AcceptChanges on the whole dataset commits pending changes in every table, so
                ' the added row ends with RowState Unchanged rather than Added.
                DS_AuxDoctoAvisoArribo.AcceptChanges()
                gblnSeModificaronOperaciones = True
            End If

        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same removal rule as the operations list, applied to the maniobrista selection and its flag.
    ''' </summary>
    Private Sub btnManIzquierda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManIzquierda.Click
        If gridSeleccion_Maniobrista.Rows.Count > 0 Then
            If Not gridSeleccion_Maniobrista.ActiveRow Is Nothing Then
                gridSeleccion_Maniobrista.ActiveRow.Delete(False)
                gblnSeModificaronManiobristas = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the active maniobrista (NID, NOMBRE, RECINTO) to MAN_SELECT, skipping an NID that is
    ''' already selected. Errors, including having no active row, are shown in a message box.
    ''' </summary>
    Private Sub btnManDerecha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManDerecha.Click
        Dim nId As String
        Dim nombre As String
        Dim recinto As String
        Dim i As Integer
        Dim esta As Boolean = False

        Try
            nId = gridManiobrista.ActiveRow.Cells("NID").Value.ToString()
            nombre = gridManiobrista.ActiveRow.Cells("NOMBRE").Value.ToString()
            recinto = gridManiobrista.ActiveRow.Cells("RECINTO").Value.ToString()

            For i = 0 To gridSeleccion_Maniobrista.Rows.Count - 1 Step 1
                If nId = gridSeleccion_Maniobrista.Rows(i).Cells("NID").Value Then
                    esta = True
                    Exit For
                End If
            Next
            If Not esta Then
                DS_AuxDoctoAvisoArribo.MAN_SELECT.AddMAN_SELECTRow(nId, nombre, recinto)
                DS_AuxDoctoAvisoArribo.AcceptChanges()
                gblnSeModificaronManiobristas = True
            End If

        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnNavIzquierda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavIzquierda.Click
        If gridSeleccion_Naviera.Rows.Count > 0 Then
            If Not gridSeleccion_Naviera.ActiveRow Is Nothing Then
                gridSeleccion_Naviera.ActiveRow.Delete(False)
                gblnSeModificaronNavieras = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the active naviera to NAVIERAS_SELECT. Here duplicates are detected by the NAVIERA
    ''' column rather than NID.
    ''' </summary>
    Private Sub btnNavDerecha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavDerecha.Click

        Dim nNaviera As String
        Dim Cnombre As String
        Dim Csip As String
        Dim i As Integer
        Dim esta As Boolean = False

        Try
            nNaviera = gridNaviera.ActiveRow.Cells("NAVIERA").Value.ToString()
            Cnombre = gridNaviera.ActiveRow.Cells("NOM_NAVIERA").Value.ToString()
            Csip = gridNaviera.ActiveRow.Cells("SIP_NAVIERA").Value.ToString()

            For i = 0 To gridSeleccion_Naviera.Rows.Count - 1 Step 1
                If nNaviera = gridSeleccion_Naviera.Rows(i).Cells("NAVIERA").Value Then
                    esta = True
                    Exit For
                End If
            Next
            If Not esta Then
                DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AddNAVIERAS_SELECTRow(nNaviera, Cnombre, Csip)
                DS_AuxDoctoAvisoArribo.AcceptChanges()
                gblnSeModificaronNavieras = True
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows odlgTextFile and returns the chosen file's bytes, setting pstrNombreDeArchivo from
    ''' obtenerNombreDeArchivo. It returns Nothing when the dialog is cancelled, when
    ''' esTamañoDeArchivoValido rejects the file, or when an exception occurs. In those cases the
    ''' ByRef name is left unchanged, and callers test the result for Nothing before adding a row.
    ''' </summary>
    Private Function obtenerArchivoAnexo(ByVal pstrTipoDeArchivo As String, ByRef pstrNombreDeArchivo As String) As Byte()
        ' IIf evaluates both of its arguments, so obtenerDiaJuliano runs even when the type is not
        ' "Samm3". For "Samm3" the default extension is that function's value as text; for every
        ' other type it is "pdf".
        Dim strExtensionDefault As String = IIf(pstrTipoDeArchivo = "Samm3", obtenerDiaJuliano().ToString, "pdf")
        obtenerArchivoAnexo = Nothing
        Try
            With odlgTextFile
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = strExtensionDefault
                .DereferenceLinks = True
                ' The first filter entry uses the type's own extension, followed by tif, xls, doc
                ' and all files. For example, type "Shipparticular" gives "Shipparticular files
                ' (*.pdf)|*.pdf|..." first.
                .Filter = pstrTipoDeArchivo & " files (*." & strExtensionDefault & ")|*." & strExtensionDefault & "|Tiff files (*.tif)|*.tif|Excel files (*.xls)|*.xls|Word files (*.doc)|*.doc|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Selecione su archivo " & pstrTipoDeArchivo
                .ValidateNames = True
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If esTamañoDeArchivoValido(.FileName) Then
                        pstrNombreDeArchivo = obtenerNombreDeArchivo(.FileName)
                        obtenerArchivoAnexo = System.IO.File.ReadAllBytes(.FileName)
                    Else
                        MsgBox("El tamaño del archivo excede el permitido (max 1.5mb), verifique !")
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
            obtenerArchivoAnexo = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the largest numeric value in the first column of ARCHIVOS_SELECT, or 0 when the
    ''' table is empty or has no numeric ids. For example, ids "2", "x" and "5" give 5.
    ''' </summary>
    Private Function obtenerUltimoIdArchivo() As Integer
        Dim ultimo As Integer = 0
        For Each fila As DataRow In DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.Rows
            ' The RowState test comes first and AndAlso short-circuits, so fila(0) is never read
            ' on a deleted row, which would throw DeletedRowInaccessibleException.
            If fila.RowState <> DataRowState.Deleted AndAlso IsNumeric(fila(0)) AndAlso CInt(fila(0)) > ultimo Then
                ultimo = CInt(fila(0))
            End If
        Next
        Return ultimo
    End Function


    'Para todos los eventos de los archivos se asume que debe existir x archivo de ese tipo
    Private Sub btnLocalizarArchivoShipParticulars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivoShipParticulars.Click
        Dim existe As Boolean
        Dim bindSourceArchivo As System.Data.DataRowView = ARCHIVOSSELECTBindingSource.Current
        Dim i As Integer
        ' The new row id is the highest existing id plus one, e.g. ids 1 and 3 give id "4".
        Dim ultimo_id As Integer = obtenerUltimoIdArchivo()
        Dim archivo() As Byte = Nothing
        Dim archivoNombre As String = ""

        i = 0
        existe = False

        ' The duplicate check below compares only the NOMBRE column, so a file with the same name
        ' is rejected whatever type it was attached as.
        archivo = obtenerArchivoAnexo("Shipparticular", archivoNombre)
        If Not archivo Is Nothing Then
            If gridArchivos.Rows.Count > 0 Then
                For i = 0 To gridArchivos.Rows.Count - 1 Step 1
                    If gridArchivos.Rows(i).Cells("NOMBRE").Value.ToString() = archivoNombre Then
                        existe = True
                        Exit For
                    End If
                Next
            End If
            If Not existe Then
                ' Columns are id, file name, type code and type label. This handler uses code "1";
                ' the Samm3 and certificate handlers use "2" and "12".
                DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AddARCHIVOS_SELECTRow(CType(ultimo_id + 1, String), archivoNombre, "1", "Shipparticular", archivo)
                DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AcceptChanges()
                ' Resetting the binding source's DataSource rebinds the file grid to the dataset.
                ' The delete button is enabled because at least one file now exists.
                ARCHIVOSSELECTBindingSource.DataSource = DS_AuxDoctoAvisoArribo
                btnBorrarArchivo.Enabled = True
                gblnSeModificaronArchivos = True
            Else
                MsgBox("Ya existe un archivo Shipparticulars", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    'Para todos los eventos de los archivos se asume que debe existir x archivo de ese tipo
    Private Sub btnLocalizarArchivoSamm3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivoSamm3.Click
        Dim existe As Boolean
        Dim bindSourceArchivo As System.Data.DataRowView = ARCHIVOSSELECTBindingSource.Current
        Dim i As Integer
        Dim ultimo_id As Integer = obtenerUltimoIdArchivo()
        Dim archivo() As Byte = Nothing
        Dim archivoNombre As String = ""

        i = 0
        existe = False

        ' Same flow as the Shipparticular handler, with type "Samm3", whose dialog defaults to the
        ' obtenerDiaJuliano extension.
        archivo = obtenerArchivoAnexo("Samm3", archivoNombre)
        If Not archivo Is Nothing Then
            If gridArchivos.Rows.Count > 0 Then
                For i = 0 To gridArchivos.Rows.Count - 1 Step 1
                    If gridArchivos.Rows(i).Cells("NOMBRE").Value.ToString() = archivoNombre Then
                        existe = True
                        Exit For
                    End If
                Next
            End If
            If Not existe Then
                DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AddARCHIVOS_SELECTRow(CType(ultimo_id + 1, String), archivoNombre, "2", "Samm3", archivo)
                DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AcceptChanges()
                ARCHIVOSSELECTBindingSource.DataSource = DS_AuxDoctoAvisoArribo
                btnBorrarArchivo.Enabled = True
                gblnSeModificaronArchivos = True
            Else
                MsgBox("Ya existe un archivo Samm3", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    'Para todos los eventos de los archivos se asume que debe existir x archivo de ese tipo
    Private Sub btnLocalizarArchivoCertificado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivoCertificado.Click
        Dim existe As Boolean
        Dim bindSourceArchivo As System.Data.DataRowView = ARCHIVOSSELECTBindingSource.Current
        Dim i As Integer
        Dim ultimo_id As Integer = obtenerUltimoIdArchivo()
        Dim archivo() As Byte = Nothing
        Dim archivoNombre As String = ""

        i = 0
        existe = False

        ' Same flow with type "Certificado del Buque" and code "12"; the default extension is
        ' "pdf".
        archivo = obtenerArchivoAnexo("Certificado del Buque", archivoNombre)
        If Not archivo Is Nothing Then
            If gridArchivos.Rows.Count > 0 Then
                For i = 0 To gridArchivos.Rows.Count - 1 Step 1
                    If gridArchivos.Rows(i).Cells("NOMBRE").Value.ToString() = archivoNombre Then
                        existe = True
                        Exit For
                    End If
                Next
            End If
            If Not existe Then
                DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AddARCHIVOS_SELECTRow(CType(ultimo_id + 1, String), archivoNombre, "12", "Certificado del Buque", archivo)
                DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AcceptChanges()
                ARCHIVOSSELECTBindingSource.DataSource = DS_AuxDoctoAvisoArribo
                btnBorrarArchivo.Enabled = True
                gblnSeModificaronArchivos = True
            Else
                MsgBox("Ya existe un archivo Certificado del Buque", MsgBoxStyle.Information)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Steps one position back in gobjParent.glstDocumentos and reloads the form through Init with
    ''' SinAccion. Nothing happens when the list is Nothing. For example, position 2 becomes 1 and
    ''' the forward button is enabled again.
    ''' </summary>
    Private Sub unDocumentoAtras()
        Dim objDocumento As clDocumento = Nothing
        Dim ultimaPosicion As Integer = 0
        If gobjParent.glstDocumentos Is Nothing Then
        Else
            ultimaPosicion = gobjParent.glstDocumentos.Length - 1
            ' At the start of the list the position stays at 0, the back button is disabled, and
            ' document 0 is reloaded anyway.
            If gintPosicion <= 0 Then
                tlbarBtnIzq.Enabled = False
                gintPosicion = 0
            Else
                gintPosicion = gintPosicion - 1
                tlbarBtnDer.Enabled = True
            End If
            objDocumento = gobjParent.glstDocumentos(gintPosicion)
            Me.Init(objDocumento.nidestado_proceso, objDocumento, gobjParent, enumAccionesDeDocumento.SinAccion)
        End If
    End Sub
    ''' <summary>
    ''' Steps one position forward, clamped at the last index, and reloads through Init. For
    ''' example, with three documents, position 2 stays 2 and the forward button is disabled.
    ''' </summary>
    Private Sub unDocumentoAdelante()
        Dim objDocumento As clDocumento = Nothing
        Dim ultimaPosicion As Integer = 0
        ' The first forward move after the initial list was shown clears gblnesListaInicial and
        ' enables the back button.
        If (gblnesListaInicial) Then
            gblnesListaInicial = False
            tlbarBtnIzq.Enabled = True
        End If
        If gobjParent.glstDocumentos Is Nothing Then
        Else
            ultimaPosicion = gobjParent.glstDocumentos.Length - 1
            If gintPosicion >= ultimaPosicion Then
                tlbarBtnDer.Enabled = False
                gintPosicion = ultimaPosicion
            Else
                gintPosicion = gintPosicion + 1
                tlbarBtnIzq.Enabled = True
            End If
            objDocumento = gobjParent.glstDocumentos(gintPosicion)
            Me.Init(objDocumento.nidestado_proceso, objDocumento, gobjParent, enumAccionesDeDocumento.SinAccion)
        End If
    End Sub


    Private Sub tlbarBtnIzq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIzq.Click
        Me.unDocumentoAtras()
    End Sub

    Private Sub tlbarBtnDer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnDer.Click
        Me.unDocumentoAdelante()
    End Sub

#End Region

    ''' <summary>
    ''' busquedaEnCatalogo returns a one-based Collection. Its second item is written to
    ''' txtFacturar_A, and a Nothing or empty result leaves the field untouched.
    ''' </summary>
    Private Sub btnBuscarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarCliente.Click
        Dim Col_Regreso As New Collection

        Col_Regreso = busquedaEnCatalogo("CLIENTES", "DS", "", "", "CLIENTES", "", "", Nothing, True, Nothing)

        If Not Col_Regreso Is Nothing Then
            If Col_Regreso.Count > 0 Then
                txtFacturar_A.Text = Col_Regreso(2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the invoice client name in clientes.xml in the application's startup folder. The file
    ''' is created as an empty DiffGram when missing, then read with its schema ignored. The name is
    ''' added only if no row has it, and the file is rewritten. Exceptions are caught and ignored.
    ''' </summary>
    Private Sub guardarClienteLocal()
        Dim existe As Boolean = False
        Dim DS_ClientesLocales As New DS_ClientesLocales
        Dim ultimo_Id As String = ""
        Dim cClienteNombre As String = ""
        Dim row As DataRow = Nothing
        Dim rows() As DataRow = Nothing


        Try
            If Not existeArchivo(Application.StartupPath & "\clientes.xml") Then
                DS_ClientesLocales.WriteXml(Application.StartupPath & "\clientes.xml", XmlWriteMode.DiffGram)
            End If

            DS_ClientesLocales.ReadXml(Application.StartupPath & "\clientes.xml", XmlReadMode.IgnoreSchema)

            ' The new id is the row count plus one. For example, 4 rows give "04", which converts
            ' to 4, and the result is "5".
            ultimo_Id = "0" & DS_ClientesLocales.CLIENTES.Rows.Count
            ultimo_Id = (CType(ultimo_Id, Integer) + 1).ToString

            cClienteNombre = txtFacturar_A.Text
            ' Doubling single quotes keeps a name that contains an apostrophe a valid string
            ' literal in the Select filter.
            rows = DS_ClientesLocales.CLIENTES.Select("CLIENTE = '" & cClienteNombre.Replace("'", "''") & "'")
            If Not rows Is Nothing Then
                If rows.Length = 0 Then
                    ' The same generated id fills both the first and the sixth columns of the new
                    ' client row.
                    DS_ClientesLocales.CLIENTES.AddCLIENTESRow(ultimo_Id, cClienteNombre, "", "", "", ultimo_Id, "")
                End If
            End If

            DS_ClientesLocales.CLIENTES.AcceptChanges()
            ' The whole dataset is written back as a DiffGram, replacing the previous file
            ' contents.
            DS_ClientesLocales.WriteXml(Application.StartupPath & "\clientes.xml", XmlWriteMode.DiffGram)
            DS_ClientesLocales = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when chkGuardarPlantilla is checked. It builds the document through
    ''' crearDocumentoParaFirma with the fixed template file name and confirms only when a dataset
    ''' comes back.
    ''' </summary>
    Private Sub guardarPlantilla()
        Dim vstrnombrePlantilla As String = "PlantillaAvisoDeArribo.xml"
        If chkGuardarPlantilla.Checked Then
            Dim dsPlantilla As DataSet = crearDocumentoParaFirma(vstrnombrePlantilla)
            If Not dsPlantilla Is Nothing Then
                MsgBox("El Documento ha sido guardado como Plantilla")
            End If
        End If
    End Sub
End Class
