' Builds the goods lists of a multiple-request form. The global gstrTipoDeCarga decides which
' table of DS_AuxDoctoSolicitudMultiple (cargo, container, vehicle or storage) the add and delete
' buttons act on, while gridMercancias is read for duplicate checks, row counts and the active
' row. Rows come either from the entry fields, through agregarCarga and the other add routines, or
' in bulk from a comma-separated text file: btnCargarInformacion calls validaEstructura to check
' the header and size the progress bar, asks before clearing the table, then lets cargaArchivo
' load it. Under one set of conditions the same button exports vehicle VINs and brands instead.
' The other handlers select text on focus, fill capacity and tare from the container-type catalog,
' show layout help and copy catalog lookups into fields.
Partial Class documentoSolMultipleMercancias
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one general-cargo row to SOLMULTIPLECARGA from the entry fields, for both "Carga" and
    ''' "CargaPorFolio" modes. A row is added only if validaDatos passes, the "Carga" single-row
    ''' rule holds and the duplicate scan finds no match.
    ''' </summary>
    Private Sub agregarCarga()
        Dim indice As Integer = 0
        Dim bloDato As Boolean = False
        Dim vMsgBox As String = ""
        ' When validaDatos fails, the text held in vMsgBox after the call is shown under
        ' "Verifique".
        If validaDatos(vMsgBox) = True Then
            ' In "Carga" mode only one general description is kept, so any existing grid row stops
            ' the add before the duplicate scan runs.
            If gstrTipoDeCarga = "Carga" AndAlso gridMercancias.Rows.Count > 0 Then
                MsgBox("Ya existe descripcion de carga, verifique !" & vbCrLf & "(aqui solo se describe de manera general un registro)")
                Exit Sub
            End If
            ' Duplicate scan over the grid. In "CargaPorFolio" mode the key is the deposit folio,
            ' and in "Carga" mode it is the mark text. An exact, case-sensitive string match sets
            ' bloDato and ends the loop.
            For indice = 0 To gridMercancias.Rows.Count - 1
                If gstrTipoDeCarga = "CargaPorFolio" Then
                    If gridMercancias.Rows(indice).Cells("FolioDeposito").Value.ToString = txtFolioDeposito.Text Then
                        bloDato = True
                        Exit For
                    End If
                Else
                    If gstrTipoDeCarga = "Carga" Then
                        If gridMercancias.Rows(indice).Cells("marcas").Value.ToString = txtCS_Marca.Text Then
                            bloDato = True
                            Exit For
                        End If
                    End If
                End If

            Next indice

            If bloDato = False Then
                ' Line breaks in marks and description become spaces so the stored text stays on
                ' one line. Because vbLf is replaced first, "A" & vbCrLf & "B" ends up as "A  B",
                ' with two spaces.
                txtCS_Marca.Text = Replace(txtCS_Marca.Text, vbLf, " ")
                txtCS_Marca.Text = Replace(txtCS_Marca.Text, vbCr, " ")
                txtCS_Marca.Text = Replace(txtCS_Marca.Text, vbCrLf, " ")
                txtDescripcionDeLaMercancia.Text = Replace(txtDescripcionDeLaMercancia.Text, vbLf, " ")
                txtDescripcionDeLaMercancia.Text = Replace(txtDescripcionDeLaMercancia.Text, vbCr, " ")
                txtDescripcionDeLaMercancia.Text = Replace(txtDescripcionDeLaMercancia.Text, vbCrLf, " ")
                ' The first two columns are left empty. The rest take the packaging value and
                ' text, marks, description, quantity, weight, IMO value, bulky value, the txtCS_Un
                ' value and the deposit folio, in that order.
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow("", "", cmbEmbalaje.Value, cmbEmbalaje.Text, txtCS_Marca.Text, txtDescripcionDeLaMercancia.Text, _
                txtCS_Cantidad.Value, txtCS_Peso.Value, cmbCS_Imo.Value, cmbCS_Voluminoso.Value, txtCS_Un.Value, txtFolioDeposito.Text)
                ' AcceptChanges marks the new row Unchanged, so the table's row states do not
                ' record it as added.
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                'Limpiar valores
                txtCS_Marca.Text = ""
                ' Fields are reset for the next entry. Numeric editors go back to "0", and combos
                ' are cleared through both Text and Value.
                txtDescripcionDeLaMercancia.Text = ""
                cmbCS_Imo.Text = ""
                cmbCS_Imo.Value = ""
                txtCS_Cantidad.Value = "0"
                txtCS_Peso.Value = "0"
                txtCS_Un.Value = "0"
                cmbEmbalaje.Text = ""
                cmbEmbalaje.Value = ""
                cmbCS_Voluminoso.Value = ""
                txtFolioDeposito.Text = ""
                ' Flags the goods collection as modified; btnEliminar and cargaArchivo set the
                ' same flag.
                gblSeModificoColeccion = True
            Else
                ' Reached only when the scan above matched an existing folio or mark.
                MsgBox("Ya existe descripcion de marcas, verifique !")
            End If
        Else
            MsgBox("Verifique" & vbCrLf & vMsgBox)
        End If
    End Sub

    ''' <summary>
    ''' Selecting all text on focus lets typed input replace the current value. Each GotFocus
    ''' handler below does the same for its own field.
    ''' </summary>
    Private Sub txtVin_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtVin.GotFocus
        txtVin.SelectAll()

    End Sub

    Private Sub txtMarca_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtMarca.GotFocus
        txtMarca.SelectAll()

    End Sub

    Private Sub txtModelo_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtModelo.GotFocus
        txtModelo.SelectAll()

    End Sub

    Private Sub txtSello_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtSello.GotFocus
        txtSello.SelectAll()

    End Sub

    Private Sub txtTara_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtTara.GotFocus
        txtTara.SelectAll()

    End Sub

    Private Sub txtNumCont_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtNumCont.GotFocus
        txtNumCont.SelectAll()

    End Sub

    Private Sub txtCapacidad_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtCapacidad.GotFocus
        txtCapacidad.SelectAll()

    End Sub

    ''' <summary>
    ''' Fills capacity and tare from the container-type catalog row whose TIPOCONT equals the
    ''' selected value. The filter is built by placing that value inside a quoted literal.
    ''' </summary>
    Private Sub cmbTipoM3_LostFocus(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles cmbTipoM3.LostFocus
        Dim drowTiposDeContenedor As DataRow
        Dim vstrFil As String = ""
        Dim foundRows As DataRow()

        foundRows = FPrincipal.DS_CATALOGOS.TIPOS_CONTENEDOR.Select("TIPOCONT = '" & cmbTipoM3.Value & "'")
        ' DataTable.Select returns an empty array rather than Nothing when no row matches. In that
        ' case the loop is skipped and both fields keep their previous values; if several rows
        ' match, the last one wins.
        If Not foundRows Is Nothing Then
            For Each drowTiposDeContenedor In foundRows

                txtCapacidad.Text = drowTiposDeContenedor("CAPACIDAD")
                txtTara.Value = drowTiposDeContenedor("TARA")
            Next
        End If

    End Sub

    ''' <summary>
    ''' Only shows the container file layout as a message and changes no state. Peso, listed last
    ''' here, is the eighth column that cargaArchivo reads from each container line.
    ''' </summary>
    Private Sub lblAyudaLayoutC_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAyudaLayoutC.LinkClicked
        Dim vstrMensaje As String = ""

        vstrMensaje = "El archivo debe estar en formato texto:" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Cada registro debe ser identificado por un salto de línea y cada campo separado por Comas (,)" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Debe contener la primer fila con los nombres de campos: Trafico, Sello, Tara, Capacidad, Estado, TipoM3; Donde:" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Num_Cont : 'Marcas y Numeros del contenedor, p.e: MAEU639718-7" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Trafico  : 'H' ó 'P' ( House/ Peer to Peer)" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Sello    : Sellos que acompañan al contenedor" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Tara     : El peso que representa la tara del contendor" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Capacidad: Tamaño en ' del contenedor (20,40,45,8, etc)" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Estado   : 'L' o 'V' (Lleno o Vacio segun sea el caso" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "TipoM3   : Tipo de contenedor segun catalogo M3"
        vstrMensaje = vstrMensaje & vbTab & "Peso     : Peso del Contenedor"


        MsgBox(vstrMensaje, MsgBoxStyle.Information, "Descripción de estructura de Contenedores")

    End Sub

    ''' <summary>
    ''' Only shows the vehicle file layout; its four columns are the header validaEstructura expects
    ''' for "Vehiculo".
    ''' </summary>
    Private Sub lblAyudaLayoutV_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAyudaLayoutV.LinkClicked
        Dim vstrMensaje As String = ""

        vstrMensaje = "El archivo debe estar en formato texto:" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Cada registro debe ser identificado por un salto de línea y cada campo separado por Comas (,)" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Debe contener la primer fila con los nombres de campos: Serie o número Vin, Marca, Modelo, Peso; Donde:" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Vin      : Codigo alfanumerico que identifica al vehiculo, p.e: 3VWHC61K08M131075" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Marca    : Marca del vehiculo, p.e. Volkswagen" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Modelo   : Modelo del vehiculo, p.e. Lupo" & vbCrLf
        vstrMensaje = vstrMensaje & vbTab & "Peso     : Peso del vehiculo"


        MsgBox(vstrMensaje, MsgBoxStyle.Information, "Descripción de estructura de Vehiculos")
    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, FileName keeps its earlier value, so txtArchivo is left as it
    ''' was.
    ''' </summary>
    Private Sub btnLocalizarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivo.Click

        odlgTextFile.InitialDirectory = Application.StartupPath
        odlgTextFile.Filter = "Csv files (*.csv)|*.csv|Txt files (*.txt)|*.txt|All files|*.*"
        odlgTextFile.ShowDialog()
        txtArchivo.Text = odlgTextFile.FileName

    End Sub

    ''' <summary>
    ''' Returns True only when the first line of txtArchivo's file is the expected header for the
    ''' given load type, compared field by field after trimming and uppercasing. It also counts the
    ''' file's lines into pbarProgreso.Maximum for the later load. A missing or empty file returns
    ''' False.
    ''' </summary>
    Private Function validaEstructura(ByVal pstrTipoDeCarga As String) As Boolean
        validaEstructura = False
        Dim SR As System.IO.StreamReader = Nothing
        Dim vstrLineasDeTexto As String() = Nothing
        Dim vstrLineaLeida As String = Nothing
        Dim indice As Integer = 0

        If existeArchivo(txtArchivo.Text) Then
            SR = New System.IO.StreamReader(txtArchivo.Text)
            If Not SR Is Nothing Then
                Try
                vstrLineaLeida = SR.ReadLine
                If vstrLineaLeida Is Nothing Then Exit Function
                ' The split ignores quoting, so any comma starts a new field. Spaces around names
                ' are trimmed, so "Vin, Marca ,Modelo,Peso" still passes.
                vstrLineasDeTexto = vstrLineaLeida.Split(",")
                If pstrTipoDeCarga = "Contenedor" Then
                    ' And does not short-circuit, so indexes 0 to 6 are all read. A header with
                    ' fewer than seven fields raises IndexOutOfRangeException, which passes
                    ' through the Finally to the caller. Extra fields after index 6 are ignored.
                    If Trim(vstrLineasDeTexto(1).ToUpper) = "TRAFICO" _
                    And Trim(vstrLineasDeTexto(0).ToUpper) = "NUM_CONT" _
                    And Trim(vstrLineasDeTexto(2).ToUpper) = "SELLO" _
                    And Trim(vstrLineasDeTexto(3).ToUpper) = "TARA" _
                    And Trim(vstrLineasDeTexto(4).ToUpper) = "CAPACIDAD" _
                    And Trim(vstrLineasDeTexto(5).ToUpper) = "ESTADO" _
                    And Trim(vstrLineasDeTexto(6).ToUpper) = "TIPOM3" Then
                        validaEstructura = True
                    End If
                ElseIf pstrTipoDeCarga = "Vehiculo" Then
                    ' Same check for vehicles over indexes 0 to 3. A header with fewer than four
                    ' fields throws; a header with more is accepted.
                    If Trim(vstrLineasDeTexto(0).ToUpper) = "VIN" _
                    And Trim(vstrLineasDeTexto(1).ToUpper) = "MARCA" _
                    And Trim(vstrLineasDeTexto(2).ToUpper) = "MODELO" _
                    And Trim(vstrLineasDeTexto(3).ToUpper) = "PESO" Then
                        validaEstructura = True
                    End If
                End If
                ' The count runs whether or not the header matched. Example: a header plus three
                ' data lines gives Maximum = 4, because the header already read is counted on the
                ' first pass.
                pbarProgreso.Maximum = 0
                ' Comparing a String with Nothing treats Nothing as "", so an empty line also ends
                ' the count, just as it ends the load in cargaArchivo.
                Do
                    pbarProgreso.Maximum = pbarProgreso.Maximum + 1

                    'Leer la siguiente fila
                    vstrLineaLeida = SR.ReadLine
                Loop While (vstrLineaLeida <> Nothing)

                'Cerrar el archivo de texto 1
                Finally
                    ' Closing in Finally releases the file before cargaArchivo reopens it, even
                    ' when a short header throws.
                    SR.Close()
                End Try
            End If
        End If

    End Function
    ''' <summary>
    ''' Reads the file a second time, skips the header and adds one row per data line to the
    ''' container or vehicle table. Each field is trimmed and uppercased, and rows are numbered from
    ''' 1 in the second column. The caller must have validated the header and cleared the target
    ''' table first.
    ''' </summary>
    Private Sub cargaArchivo(ByVal pstrTipoDeCarga As String)

        Dim SR As System.IO.StreamReader = Nothing
        Dim vstrLineasDeTexto As String() = Nothing
        Dim vstrLineaLeida As String = Nothing
        Dim indice As Integer = 0

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Try
        SR = New System.IO.StreamReader(txtArchivo.Text)
        If Not SR Is Nothing Then

            'Establecer el cursor a la posición 1
            pbarProgreso.Value = 1

            'Leer la siguiente fila
            vstrLineaLeida = SR.ReadLine
            ' The first ReadLine discarded the header; this one gets the first data line, which is
            ' numbered with indice = 1.
            vstrLineaLeida = SR.ReadLine
            indice = 1
            ' The loop stops at end of file or at the first empty line, because <> Nothing also
            ' matches "". Lines after a blank line are not loaded.
            Do While (vstrLineaLeida <> Nothing)
                vstrLineasDeTexto = vstrLineaLeida.Split(",")
                If pstrTipoDeCarga = "Contenedor" Then
                    ' Container lines need at least eight fields: the seven header columns plus
                    ' the weight. A shorter line raises IndexOutOfRangeException, and rows added
                    ' before it stay in the table, since nothing here catches the exception.
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AddSOLMULTIPLECONTENEDORRow("", indice, Trim(vstrLineasDeTexto(0).ToUpper), Trim(vstrLineasDeTexto(1).ToUpper), Trim(vstrLineasDeTexto(2).ToUpper), Trim(vstrLineasDeTexto(3).ToUpper), Trim(vstrLineasDeTexto(4).ToUpper), Trim(vstrLineasDeTexto(5).ToUpper), Trim(vstrLineasDeTexto(6).ToUpper), Trim(vstrLineasDeTexto(7).ToUpper))
                ElseIf pstrTipoDeCarga = "Vehiculo" Then
                    ' Vehicle lines need at least four fields, taken as VIN, brand, model and
                    ' weight.
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AddSOLMULTIPLEVEHICULORow("", indice, Trim(vstrLineasDeTexto(0).ToUpper), Trim(vstrLineasDeTexto(1).ToUpper), Trim(vstrLineasDeTexto(2).ToUpper), Trim(vstrLineasDeTexto(3).ToUpper))
                End If

                vstrLineaLeida = SR.ReadLine
                ' Advances the bar by its Step. Maximum was set from the line count in
                ' validaEstructura, and Value starts at 1.
                pbarProgreso.PerformStep()
                indice = indice + 1

            Loop

            ' Both tables are committed, whichever one was loaded.
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
            SR.Close()
            gblSeModificoColeccion = True
            MsgBox("Archivo cargado con éxito")

        End If
        Finally
            ' Close on a StreamReader that is already closed does nothing. The Finally also
            ' restores the cursor when a line throws.
            If Not SR Is Nothing Then SR.Close()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The load type comes from which group box is visible: containers when grpCuerpoContenedor
    ''' shows, vehicles otherwise.
    ''' </summary>
    Private Sub btnCargarInformacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargarInformacion.Click
        Dim strTipoDeCarga As String = IIf(grpCuerpoContenedor.Visible = True, "Contenedor", "Vehiculo")
        Dim indice As Integer = 0
        Dim strPathArchivo As String = ""
        Dim strTexto As String = ""
        Dim strColumna As String = ""
        Dim SR As System.IO.TextWriter = Nothing

        ' Export branch, taken only for a vehicle list with rows, company "1" and document state
        ' 2. And evaluates every operand, so estadodoc is converted with CInt even when an earlier
        ' test is already false.
        If gstrTipoDeCarga = "Vehiculo" And gridMercancias.Rows.Count > 0 And PAR_DatosUsuario.nidempresa = "1" And CInt(gobjDocumento.estadodoc) = 2 Then
            odlgSaveTextFile.InitialDirectory = Application.StartupPath
            odlgSaveTextFile.Filter = "Csv files (*.csv)|*.csv|Txt files (*.txt)|*.txt|All files|*.*"
            odlgSaveTextFile.DefaultExt = "Csv"
            odlgSaveTextFile.ShowDialog()
            strPathArchivo = odlgSaveTextFile.FileName
            ' An empty file name, as from a dialog closed without any choice, stops the export
            ' before a file is created.
            If strPathArchivo = "" Then
                Exit Sub
            End If

            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            pbarProgreso.Maximum = gridMercancias.Rows.Count

            pbarProgreso.Value = 1
            ' Writes one "Vin,Marca" line per grid row, with no header line.
            SR = New System.IO.StreamWriter(strPathArchivo)
            'Recorrer el grid para obtener los Vin y la marca de los vehículos
            For indice = 0 To gridMercancias.Rows.Count - 1

                strTexto = gridMercancias.Rows(indice).Cells("Vin").Value.ToString & "," & gridMercancias.Rows(indice).Cells("Marca").Value.ToString
                SR.WriteLine(strTexto)
                pbarProgreso.PerformStep()
            Next 'Indice

            SR.Close()
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MsgBox("Vins exportados")
        Else
            ' Import branch. validaEstructura must pass before the user is asked to confirm that
            ' current rows will be deleted, and it also sets the bar maximum used by cargaArchivo.
            If validaEstructura(strTipoDeCarga) Then


                If MsgBox("Los registros actuales de " & IIf(grpCuerpoContenedor.Visible = True, "Contenedor(es)", "Vehiculo(s)") & vbCrLf & _
                    " seran borrados, esta seguro de continuar", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If strTipoDeCarga = "Contenedor" Then
                        ' Clearing happens before loading, so a load that fails partway leaves
                        ' only the rows read before the failure.
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
                    ElseIf strTipoDeCarga = "Vehiculo" Then
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Clear()
                    End If

                    ' Exceptions raised while loading are not caught here.
                    cargaArchivo(strTipoDeCarga)
                End If
            Else
                MsgBox("Error en la estructura del archivo verifique")
            End If
        End If
    End Sub

    Private Sub txtPeso_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPeso.GotFocus

        txtPeso.SelectAll()

    End Sub

    Private Sub txtCS_Marca_GotFocus(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles txtCS_Marca.GotFocus
        txtCS_Marca.SelectAll()
    End Sub

    Private Sub txtCS_Un_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtCS_Un.GotFocus
        txtCS_Un.SelectAll()

    End Sub

    Private Sub txtCS_Cantidad_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtCS_Cantidad.GotFocus
        txtCS_Cantidad.SelectAll()
    End Sub

    Private Sub txtCS_Peso_GotFocus(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtCS_Peso.GotFocus
        txtCS_Peso.SelectAll()
    End Sub


    Private Sub txtCantidadAlm_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCantidadAlm.GotFocus
        txtCantidadAlm.SelectAll()
    End Sub

    Private Sub txtPesoAlm_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPesoAlm.GotFocus
        txtPesoAlm.SelectAll()
    End Sub




    ''' <summary>
    ''' busquedaEnCatalogo returns a Collection with 1-based items. Item 1 goes to the text box and
    ''' item 2 to the name label. Nothing changes when the search returns Nothing or an empty
    ''' collection.
    ''' </summary>
    Private Sub btnBuscarManiobrista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarManiobrista.Click
        Dim collRegistro As New Collection

        collRegistro = busquedaEnCatalogo("MANIOBRISTAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not collRegistro Is Nothing Then
            If collRegistro.Count > 0 Then
                txtManiobrista.Text = collRegistro(1)
                lblNombreManiobrista.Text = collRegistro(2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same lookup pattern for the MUELLES catalog.
    ''' </summary>
    Private Sub btnBuscarMuelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarMuelle.Click
        Dim collRegistro As New Collection

        collRegistro = busquedaEnCatalogo("MUELLES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not collRegistro Is Nothing Then
            If collRegistro.Count > 0 Then
                txtMuelle.Text = collRegistro(1)
                lblNombreMuelle.Text = collRegistro(2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same lookup pattern for AREAS_ALM, filling warehouse and area together.
    ''' </summary>
    Private Sub btnBuscarAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarAlmacen.Click
        Dim collRegistro As New Collection

        collRegistro = busquedaEnCatalogo("AREAS_ALM", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not collRegistro Is Nothing Then
            If collRegistro.Count > 0 Then
                ' For storage areas, item 1 (the warehouse) fills the warehouse field, item 2 is used
                ' for both the area field and its label, and item 3 is the warehouse label.
                txtAlmacen.Text = collRegistro(1)
                txtArea.Text = collRegistro(2)
                lblNombreArea.Text = collRegistro(2)
                lblNombreAlmacen.Text = collRegistro(3)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the same storage-area lookup but copies only item 2, so the warehouse fields keep their
    ''' values.
    ''' </summary>
    Private Sub btnBuscarArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarArea.Click
        Dim collRegistro As New Collection

        collRegistro = busquedaEnCatalogo("AREAS_ALM", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not collRegistro Is Nothing Then
            If collRegistro.Count > 0 Then
                txtArea.Text = collRegistro(2)
                lblNombreArea.Text = collRegistro(2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calls the add routine for the current gstrTipoDeCarga; any other value adds nothing.
    ''' Afterwards the delete button is enabled only when the grid has rows.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        If gstrTipoDeCarga = "Contenedor" Then
            agregarContenedor()
        ElseIf gstrTipoDeCarga = "Vehiculo" Then
            agregarVehiculo()
        ElseIf gstrTipoDeCarga = "Carga" Or gstrTipoDeCarga = "CargaPorFolio" Then
            agregarCarga()
        ElseIf gstrTipoDeCarga = "Almacen" Then
            agregarAlmacen()
        End If
        btnEliminar.Enabled = False
        If gridMercancias.Rows.Count > 0 Then
            btnEliminar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Removes the row at the grid's active index from the table for the current load type. Both
    ''' cargo modes share SOLMULTIPLECARGA.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        Try

            If gridMercancias.Rows.Count >= 0 Then

                If gstrTipoDeCarga = "Contenedor" Then
                    ' Removing by index relies on the grid listing the table's rows in the same
                    ' order. Rows.RemoveAt takes the row out directly, and AcceptChanges then
                    ' commits the table. With no active row, ActiveRow is Nothing and the
                    ' resulting exception is shown by the Catch.
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Rows.RemoveAt(gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
                    gblSeModificoColeccion = True

                ElseIf gstrTipoDeCarga = "Vehiculo" Then
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Rows.RemoveAt(gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
                    gblSeModificoColeccion = True
                ElseIf gstrTipoDeCarga = "Carga" Then
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows.RemoveAt(gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                    gblSeModificoColeccion = True
                ElseIf gstrTipoDeCarga = "Almacen" Then
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.Rows.RemoveAt(gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()
                    gblSeModificoColeccion = True

                ElseIf gstrTipoDeCarga = "CargaPorFolio" Then
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows.RemoveAt(gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                    gblSeModificoColeccion = True

                End If
                ' Adding is re-enabled after any delete that did not throw.
                btnAgregar.Enabled = True
            End If


        Catch ex As Exception
            ' Any failure during removal, such as a missing active row or an index outside the
            ' table, is reported here and leaves the tables unchanged.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
