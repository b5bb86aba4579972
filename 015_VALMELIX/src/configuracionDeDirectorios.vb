''' <summary>
''' A form that edits named directories with an enabled flag, kept in the directorios table of
''' configuracionLocal.xml in the application's startup folder. Init loads that file, if it exists,
''' into a DS_configuracionLocal and binds it to DirectoriosBindingSource. Double-clicking a grid
''' row copies it into the edit fields. The add button then either adds a new row or updates the row
''' with the same name. Saving runs only once an add or update has set gblnHuboCambios: it reloads
''' the file, replaces the directorios rows with the grid's current rows, writes the XML and rebinds
''' the form to a fresh reload.
''' </summary>
Public Class configuracionDeDirectorios

    Private dsConfig As New DS_configuracionLocal
    Private gblnHuboCambios As Boolean = False

    Sub Init()

        dsConfig = New DS_configuracionLocal
        ' If the file is absent, the empty dataset is still bound, so the form starts with no
        ' rows.
        If mdlGenerales.existeArchivo(Application.StartupPath & "\configuracionLocal.xml") Then
            dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
        End If

        Try
            Dim drBuscar() As DataRow = dsConfig.firmas.Select()

            DirectoriosBindingSource.DataSource = dsConfig

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAgregarDetalle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAgregarDetalle.Click
        Dim intSearch As Integer = 0
        Dim lblnTermino As Boolean = False
        Dim drBuscar() As DataRow = Nothing
        Dim drActualizar As DataRow = Nothing
        If txtNombre.Text.Length > 0 And txtDirectorio.Text.Length > 0 Then
            ' Duplicates are found by exact, case-sensitive comparison with the grid's nombre
            ' cells, and the loop stops at the first match. The changes themselves go to
            ' dsConfig.directorios.
            For intSearch = 0 To gridDirectorios.Rows.Count - 1
                If gridDirectorios.Rows(intSearch).Cells("nombre").Value.ToString() = txtNombre.Text Then
                    lblnTermino = True
                    Exit For
                End If
            Next

            If Not lblnTermino Then
                ' The checkbox is stored as "S" or "N", the same values the double-click handler
                ' reads back.
                dsConfig.directorios.AdddirectoriosRow(txtNombre.Text, txtDirectorio.Text, IIf(chkHabilitar.Checked = True, "S", "N"))

                dsConfig.directorios.AcceptChanges()

                txtNombre.Text = ""
                txtDirectorio.Text = ""
                chkHabilitar.Checked = False

                gblnHuboCambios = True
            Else

                ' Single quotes are doubled so the name stays a valid filter literal; for example,
                ' O'Neil becomes nombre = 'O''Neil'.
                drBuscar = dsConfig.directorios.Select("nombre = '" & Replace(txtNombre.Text, "'", "''") & "'")

                ' If the grid has the name but the table has no matching row, nothing changes and
                ' the fields keep their text.
                If Not drBuscar Is Nothing Then
                    If drBuscar.Length > 0 Then
                        drActualizar = drBuscar(0)
                        drActualizar.Item("directorio") = txtDirectorio.Text
                        drActualizar.Item("habilitar") = IIf(chkHabilitar.Checked = True, "S", "N")
                        dsConfig.directorios.AcceptChanges()
                        txtNombre.Text = ""
                        txtDirectorio.Text = ""
                        chkHabilitar.Checked = False
                        gblnHuboCambios = True
                    End If
                End If

            End If

        Else
            MsgBox("Faltan campos, verifique")
        End If

    End Sub
    Private Function stringToByte(ByVal strTexto As String) As Byte()
        ' Both conversions use the platform's default encoding, so bytes and text round-trip only
        ' under that same encoding.
        Return System.Text.Encoding.Default.GetBytes(strTexto.ToCharArray())
    End Function
    Private Function byteToString(ByVal bytBytes As Byte()) As String
        Return System.Text.Encoding.Default.GetString(bytBytes)
    End Function
    Private Sub guardar()

        Dim drTodos() As DataRow
        Dim intI As Integer = 0

        If gblnHuboCambios Then
            If MsgBox("Esta seguro de guardar esta configuración", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The file is reread instead of reusing the bound dataset, so other tables stored
                ' in the file come back unchanged. Only directorios is rebuilt below. A missing
                ' file is first written out empty.
                dsConfig = New DS_configuracionLocal
                If mdlGenerales.existeArchivo(Application.StartupPath & "\configuracionLocal.xml") Then
                    dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
                Else
                    dsConfig.WriteXml(Application.StartupPath & "\configuracionLocal.xml", System.Data.XmlWriteMode.DiffGram)
                End If

                Try
                    drTodos = dsConfig.directorios.Select
                    ' A failure while clearing is only reported, and the rebuild continues.
                    dsConfig.directorios.Clear()
                    dsConfig.directorios.AcceptChanges()

                Catch ex As Exception
                    MsgBox(ex.Message & " se creará nuevo")
                End Try

                ' The grid rows are the source for the saved list, and each cell value is written
                ' as its ToString text.
                For intI = 0 To gridDirectorios.Rows.Count - 1
                    dsConfig.directorios.AdddirectoriosRow(gridDirectorios.Rows(intI).Cells("nombre").Value.ToString(), gridDirectorios.Rows(intI).Cells("directorio").Value.ToString(),
                    gridDirectorios.Rows(intI).Cells("habilitar").Value.ToString())

                Next

                ' Accepting changes before writing means plain current rows are saved, not
                ' DiffGram change state.
                dsConfig.AcceptChanges()
                dsConfig.WriteXml(Application.StartupPath & "\configuracionLocal.xml")

                StatusBar.Text = "Información Almacenada"
                MsgBox("Configuración de Directorios guardada")

                ' Reloading from disk and rebinding makes the form show exactly what was written.
                dsConfig = New DS_configuracionLocal
                dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
                DirectoriosBindingSource.DataSource = dsConfig

            End If

        Else
            MsgBox("Debe actualizar primero su información")
        End If

    End Sub
    Private Sub tlbarBtnGrabar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnGrabar.Click
        guardar()
    End Sub
    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub
    Private Sub btnBuscarDirectorios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDirectorios.Click
        Dim objSelectDirectory As System.Windows.Forms.FolderBrowserDialog = FolderBrowserDialog1
        If objSelectDirectory.ShowDialog() = DialogResult.OK Then
            ' A trailing backslash is appended, so C:\Datos is stored as C:\Datos\; an empty
            ' selection stores an empty string.
            txtDirectorio.Text = IIf(objSelectDirectory.SelectedPath.Length > 0, objSelectDirectory.SelectedPath & "\", "")
        End If
        objSelectDirectory = Nothing
    End Sub

    Private Sub gridDirectorios_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridDirectorios.DoubleClickRow
        If gridDirectorios.Rows.Count >= 0 Then
            ' Filling the fields from the active row sets up an edit: pressing add with the same
            ' name then updates that row.
            txtNombre.Text = gridDirectorios.ActiveRow.Cells("nombre").Value.ToString()
            txtDirectorio.Text = gridDirectorios.ActiveRow.Cells("directorio").Value.ToString()
            ' Only "S" checks the box; any other value leaves it unchecked.
            chkHabilitar.Checked = IIf(gridDirectorios.ActiveRow.Cells("habilitar").Value.ToString() = "S", True, False)

        End If

    End Sub

End Class
