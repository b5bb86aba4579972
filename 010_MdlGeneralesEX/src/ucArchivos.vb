' Keeps a list of attached files in DS_Auxiliar's "ARCHIVOS" table and shows it in gridArchivos
' through ARCHIVOSBindingSource. Files enter one at a time from a file dialog, where too-large
' files and names already in the table are refused. They can also arrive as a batch of
' ClsArchivos, which replaces the table's contents. Rows are removed by the PREALTA value of the
' active grid row, and viewing goes through mostrarContenidoDeArchivo with docto, which callers
' set beforehand.
Option Compare Text

Public Class ucArchivos

    Public docto As WSEDIV2ControlEJB.ClsDocumento
    ''' <summary>
    ''' Running counter written into the eighth column of every added row; it is only ever increased
    ''' here, so a batch reload keeps counting from the last value.
    ''' </summary>
    Dim vArchivoCon As Integer


    Private Sub btnBorrarArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarArchivos.Click

        Try
            If Me.ARCHIVOSBindingSource.Count > 0 Then
                Dim dr As DataRow
                Dim DrCollection As DataRow()
                ' Unquoted numeric filter, e.g. an active row with PREALTA 3 gives "PREALTA=3" and
                ' removes every row with that value; with no active row, ActiveRow is Nothing and
                ' the catch below shows the selection message.
                DrCollection = DS_Auxiliar.Tables("ARCHIVOS").Select("PREALTA=" & Me.gridArchivos.ActiveRow.Cells("PREALTA").Value.ToString)
                For Each dr In DrCollection
                    DS_Auxiliar.Tables("ARCHIVOS").Rows.Remove(dr)
                    ' Commits the removal right away so the table holds no pending changes.
                    DS_Auxiliar.Tables("ARCHIVOS").AcceptChanges()
                Next
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglon de la carga a borrar")
        End Try
    End Sub

    Private Sub btnLocalizarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivo.Click
        Dim contenido As String = txtArchivo.Text

        ' The button's caption picks the mode; Option Compare Text makes this comparison ignore
        ' case.
        If btnLocalizarArchivo.Text = "Ver Archivo" Then
            If contenido <> "" Then
                mostrarContenidoDeArchivo(Me.ParentForm, docto, contenido, "Contenido Archivo", True, "L", "")
            Else
                MsgBox("El archivo no es legible, verifique")
            End If

        Else
            abrirArchivo()
        End If

    End Sub

    Private Sub abrirArchivo()

        Try
            With odlgTextFile
                .CheckFileExists = True
                .CheckPathExists = True
                ' The Julian day number becomes the extension the dialog appends when the user
                ' types a name without one.
                .DefaultExt = obtenerDiaJuliano().ToString
                .DereferenceLinks = True
                .Filter = "All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Selecione su archivo ..."
                .ValidateNames = True

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If esTamañoDeArchivoValido(.FileName) Then

                        txtArchivo.Text = .FileName
                        ' The Tag keeps only the file name, while the box shows the full path.
                        txtArchivo.Tag = obtenerNombreDeArchivo(.FileName)

                        ' The full path is passed as both name and description; the row stores
                        ' only the file name in its name column but keeps the full path as
                        ' description.
                        agregarArchivos("", txtArchivo.Text, txtArchivo.Text, "N")


                    Else
                        MsgBox("El tamaño del archivo excede el permitido (max 1.5mb), verifique !")
                    End If
                End If

            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub

    
    Private Sub agregarArchivos(ByVal pNid As String, ByVal pNombre As String, ByVal pDescripcion As String, ByVal pEstado As String)
        Dim drArchivos As DataRow()
        Dim idDr As Integer = 1

        Try
            ' Apostrophes are doubled so a name such as O'Neil.txt does not break the quoted
            ' filter; any row already holding that file name blocks the add.
            drArchivos = DS_Auxiliar.Tables("ARCHIVOS").Select("NOMBRE='" & obtenerNombreDeArchivo(pNombre).Replace("'", "''") & "'")
            If drArchivos.Length = 0 Then
                vArchivoCon = vArchivoCon + 1
                ' Rows added here get an empty second column and state "L", which marks them as
                ' local in the double-click handler.
                DS_Auxiliar.Tables("ARCHIVOS").Rows.Add(pNid, "", obtenerNombreDeArchivo(pNombre), pDescripcion, 0, 0, 0, vArchivoCon, "L")
                DS_Auxiliar.Tables("ARCHIVOS").AcceptChanges()
                Me.ARCHIVOSBindingSource.DataSource = DS_Auxiliar.Tables("ARCHIVOS")
            Else
                MessageBox.Show("Archivo Duplicado por favor verifique")
            End If
        Catch ex As Exception
            MessageBox.Show(Mod_valmelix.PAR_ControlMensajes.MensajeErrorenFuncion & ":" & ControlChars.Lf & ex.Message)
        End Try
    End Sub

    Public Sub paraEditar()
        btnBorrarArchivos.Enabled = True
        btnLocalizarArchivo.Enabled = True
        gridArchivos.Enabled = True
    End Sub

    Public Sub paraVisualizar()
        btnBorrarArchivos.Enabled = False
        btnLocalizarArchivo.Enabled = False
        gridArchivos.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads by grid row index, so an index outside 0 to Cuantos()-1 throws.
    ''' </summary>
    Public Function Descripcion(ByVal i As Integer) As String
        Return gridArchivos.Rows.Item(i).Cells("DESCRIPCION").Value.ToString
    End Function

    Public Function Cuantos() As Integer
        Return gridArchivos.Rows.Count
    End Function

    Public Sub agregarArchivos(ByVal Relacion As WSEDIV2ControlEJB.ClsArchivos())
        Dim idDr As Integer = 1

        Try
            ' Clears first, so a Nothing array leaves the list empty rather than unchanged.
            DS_Auxiliar.Tables("ARCHIVOS").Clear()
            If Relacion IsNot Nothing Then
                For ck As Integer = 0 To Relacion.Length - 1
                    vArchivoCon = vArchivoCon + 1
                    DS_Auxiliar.Tables("ARCHIVOS").Rows.Add(Relacion(ck).nid _
                                                      , "" _
                                                      , Relacion(ck).nombre _
                                                      , Relacion(ck).descripcion _
                                                      , 0 _
                                                      , 0 _
                                                      , 0 _
                                                      , vArchivoCon _
                                                      , "L")
                    DS_Auxiliar.Tables("ARCHIVOS").AcceptChanges()
                    ' Rebinding each pass keeps the grid in step; an exception partway leaves the
                    ' rows added so far.
                    Me.ARCHIVOSBindingSource.DataSource = DS_Auxiliar.Tables("ARCHIVOS")
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(Mod_valmelix.PAR_ControlMensajes.MensajeErrorenFuncion & ":" & ControlChars.Lf & ex.Message)
        End Try
    End Sub

    Private Sub gridArchivos_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles gridArchivos.DoubleClickCell

        Dim nombre As String = ""
        Dim pEstado As String = "L"

        ' An empty CODIGO means the row was added in this control rather than stored remotely.
        If Not gridArchivos.ActiveRow.Cells("CODIGO").Value.Equals("") Then
            ' Company "1" downloads the document through the web service; other companies pass the
            ' stored name with state "E".
            If Mod_valmelix.PAR_ValidaUsuario.nidempresa.Equals("1") Then
                nombre = obtenerDocumentoDeWs(gridArchivos.ActiveRow.Cells("CODIGO").Value, gridArchivos.ActiveRow.Cells("NOMBRE").Value)
            Else
                nombre = gridArchivos.ActiveRow.Cells("NOMBRE").Value
                pEstado = "E"
            End If
            mostrarContenidoDeArchivo(Me.ParentForm, docto, nombre, "Contenido de Archivo", False, pEstado, gridArchivos.ActiveRow.Cells("CODIGO").Value)
        Else
            ' Local rows show the description, which for dialog-added files is the full path
            ' chosen.
            mostrarContenidoDeArchivo(Me.ParentForm, docto, gridArchivos.ActiveRow.Cells("DESCRIPCION").Value.ToString, "Contenido de Archivo", False, "L", "")
        End If

    End Sub
End Class
