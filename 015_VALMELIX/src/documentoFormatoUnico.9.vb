' Handles the form's bulk data actions: importing personnel and vehicle lists from comma-separated
' text, attaching files to the document and to individual personnel or vehicle rows, removing
' them, and exporting the two grids to XLS. An import runs through a state check, a format notice,
' a confirmation, clearing the target table, a file dialog, the header check in validaEstructura
' and finally cargaArchivo. Attachments come from obtenerArchivoSeleccionado as bytes plus a name
' and extension, and are refused when the name already exists. All handlers work on the shared
' DS_AuxDoctoFormatoUnico dataset, and the per-row handlers raise gblnSeModificoPersonal or
' gblnSeModificoVehiculos.
Option Explicit On

Imports System.IO

Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks only the first line of the file, the header, against the fixed column names of the
    ''' given load type, and returns True only on a match. Any other type, a missing file or any
    ''' exception returns False. Columns past the expected count (4 for personnel, 9 for vehicles)
    ''' are ignored.
    ''' </summary>
    Private Function validaEstructura(ByVal pstrTipoDeCarga As String, ByVal pstrRuta As String) As Boolean
        Dim lobjStreamReader As StreamReader = Nothing
        Dim lintCntLinea As Integer
        Dim larrString() As String
        Dim lstrLinea As String
        validaEstructura = False
        lintCntLinea = 0
        Try

            If existeArchivo(pstrRuta) Then
                lobjStreamReader = New StreamReader(pstrRuta)
                If lobjStreamReader Is Nothing Then Exit Function
                ' An empty file makes ReadLine return Nothing, so Split throws and the catch
                ' reports a structure error.
                lstrLinea = lobjStreamReader.ReadLine()
                ' A plain split on commas, so a quoted field containing a comma would shift every
                ' later column.
                larrString = lstrLinea.Split(",")
                ' Each field is uppercased and trimmed before comparing, so " apellido Paterno "
                ' matches "APELLIDO PATERNO". A header with fewer fields than expected throws
                ' IndexOutOfRangeException, which lands in the catch.
                If pstrTipoDeCarga = "Personal" Then
                    If Trim(larrString(0).ToUpper) = "NOMBRE" And _
                       Trim(larrString(1).ToUpper) = "APELLIDO PATERNO" And
                       Trim(larrString(2).ToUpper) = "APELLIDO MATERNO" And
                       Trim(larrString(3).ToUpper) = "NSS" Then
                        validaEstructura = True
                    End If
                ElseIf pstrTipoDeCarga = "Vehiculo" Then
                    ' The vehicle header must list all nine names in this exact order, including
                    ' the punctuation and spacing inside each name. A reordered header fails the
                    ' check.
                    If Trim(larrString(0).ToUpper) = "MARCA" And _
                       Trim(larrString(1).ToUpper) = "MODELO" And
                       Trim(larrString(2).ToUpper) = "VIN (NO.SERIE)" And
                       Trim(larrString(3).ToUpper) = "FOLIO(EXCLUSIVO BAJA O REPOSICION)" And
                       Trim(larrString(4).ToUpper) = "FECHA VIGENCIA DE POLIZA" And
                       Trim(larrString(5).ToUpper) = "NO.DE POLIZA DE SEGURO" And
                       Trim(larrString(6).ToUpper) = "NO.PLACA/NO.CONTROL/NO.PERMISO" And
                       Trim(larrString(7).ToUpper) = "COLOR" And
                       Trim(larrString(8).ToUpper) = "OBSERVACIONES (MOTIVO DE LA BAJA O REPOSICION)" Then

                        validaEstructura = True
                    End If
                End If
                lobjStreamReader.Close()
            Else
                MsgBox("archivo no existe " + pstrRuta)
            End If
        Catch ex As Exception
            MsgBox("Error de estructura en archivo")
        Finally
            ' Releases the file when an exception skipped the Close in the Try block.
            If lobjStreamReader IsNot Nothing Then lobjStreamReader.Close()
        End Try
    End Function
    Private Sub btnXlsLoadPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXlsLoadPersonal.Click
        cargarArchivoCSV()
    End Sub
    ''' <summary>
    ''' Runs the personnel import. Nothing happens unless the document is pending approval, new, or
    ''' new and about to be saved.
    ''' </summary>
    Private Sub cargarArchivoCSV()
        Dim lstrRuta As String = ""
        Dim lstrMensaje As String = ""

        If (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Or _
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Nuevo Or _
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar) Then
            ' Help text shown before the import. The header itself is enforced only by
            ' validaEstructura.
            lstrMensaje = "El archivo debe estar en formato texto (CSV):" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Cada registro debe ser identificado por un salto de línea y cada campo separado por Comas (,)" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Debe contener la primer fila con los nombres de campos: Nombre, ApellidoPat, ApellidoMat; Donde:" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Nombre      : Codigo alfanumerico que identifica al nombre del Personal" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "ApellidoPaterno  : Apellido Paterno" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "ApellidoMaterno  : Apellido Materno" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Nss              : Numero de seguridad social"
            MsgBox(lstrMensaje, MsgBoxStyle.Information, "Descripción de estructura de Personal")
            ' Answering No falls to the Else below, which shows the structure-error message and
            ' leaves the current personnel rows in place.
            If MsgBox("Los registros actuales de Personal " & vbCrLf & " seran borrados, esta seguro de continuar", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The rows are cleared and committed before a file is picked. Cancelling the
                ' dialog or failing validation therefore still leaves the personnel table empty.
                DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Clear()
                DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()
                ofdControlArchivos.InitialDirectory = PAR_DIRECTORIOROOT
                ofdControlArchivos.Filter = "Csv files (*.csv)|*.csv|Txt files (*.txt)|*.txt|All files|*.*"
                ofdControlArchivos.DefaultExt = "Csv"
                If ofdControlArchivos.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                lstrRuta = ofdControlArchivos.FileName
                ' The file is opened twice: once here to check its header, then again by
                ' cargaArchivo.
                If validaEstructura("Personal", lstrRuta) Then
                    cargaArchivo("Personal", lstrRuta)
                End If
            Else
                MsgBox("Error en la estructura del archivo verifique")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Vehicle import. It follows the same state gate, notice, confirmation, clearing and
    ''' validation sequence as cargarArchivoCSV, but uses the vehicle table and its nine-column
    ''' header.
    ''' </summary>
    Private Sub btnXlsLoadVehiculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXlsLoadVehiculo.Click
        Dim lstrRuta As String = ""
        Dim lstrMensaje As String = ""

        If (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Or _
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Nuevo Or _
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar) Then

            lstrMensaje = "El archivo debe estar en formato texto (CSV):" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Cada registro debe ser identificado por un salto de línea y cada campo separado por Comas (,)" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Debe contener la primer fila con los nombres de campos: Marca, Modelo, Vin, Folio, Vigencia, Poliza, Placa, Color, Observaciones; Donde:" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Marca    : Marca del vehiculo, p.e. Volkswagen" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Modelo   : Modelo del vehiculo, p.e. Lupo" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Vin(No.Serie): Codigo alfanumerico que identifica al vehiculo, p.e: 3VWHC61K08M131075" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Folio(Exclusivo Baja O Reposicion)" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Fecha Vigencia de Poliza" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "No.de poliza de Seguro" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "No.Placa/No.Control/No.Permiso" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Color" & vbCrLf
            lstrMensaje = lstrMensaje & "" & vbTab & "Observaciones"

            MsgBox(lstrMensaje, MsgBoxStyle.Information, "Descripción de estructura de Vehiculos")
            ' As with personnel, answering No shows the structure-error message at the Else, and
            ' the vehicle table is cleared before the dialog opens.
            If MsgBox("Los registros actuales de vehiculos " & vbCrLf & " seran borrados, esta seguro de continuar", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.Clear()
                DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()
                ofdControlArchivos.InitialDirectory = PAR_DIRECTORIOROOT
                ofdControlArchivos.Filter = "Csv files (*.csv)|*.csv|Txt files (*.txt)|*.txt|All files|*.*"
                ofdControlArchivos.DefaultExt = "Csv"
                If ofdControlArchivos.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                lstrRuta = ofdControlArchivos.FileName
                If validaEstructura("Vehiculo", lstrRuta) Then
                    cargaArchivo("Vehiculo", lstrRuta)
                End If
            Else
                MsgBox("Error en la estructura del archivo verifique")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Removes document attachments whose NID equals the active grid row's NID. If no row is
    ''' active, the null ActiveRow throws, and the catch asks the user to select a row.
    ''' </summary>
    Private Sub btnBorrarArchivos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBorrarArchivos.Click
        Dim irow As DataRow
        Dim larrSelRows As DataRow()
        Try
            If DS_AuxDoctoFormatoUnico.ARCHIVOS.Rows.Count > 0 Then
                ' The filter is an unquoted comparison such as "NID=5". It matches the column
                ' value against the cell's text.
                larrSelRows = DS_AuxDoctoFormatoUnico.ARCHIVOS.Select("NID=" & gridArchivos.ActiveRow.Cells("NID").Value.ToString)
                For Each irow In larrSelRows
                    DS_AuxDoctoFormatoUnico.ARCHIVOS.RemoveARCHIVOSRow(irow)
                    ' Committing after each removal keeps the removed rows from lingering as
                    ' pending deletions in the dataset.
                    DS_AuxDoctoFormatoUnico.ARCHIVOS.AcceptChanges()
                Next
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglon de la carga a borrar")
        End Try
    End Sub
    ''' <summary>
    ''' Adds a chosen file as a document attachment under a new NID. The file is refused when an
    ''' attachment with the same name exists.
    ''' </summary>
    Private Sub btnLocalizarArchivo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivo.Click
        Dim lintUltimoID As Integer
        Dim data() As Byte = Nothing
        Dim larrRows As DataRow()
        Dim lstrNombre As String = ""
        Dim lstrExtension As String = ""

        ' Starts from the row count so the new NID is never at or below it, even when NIDs are not
        ' numeric.
        lintUltimoID = DS_AuxDoctoFormatoUnico.ARCHIVOS.Rows.Count
        Try
            For Each lrowArchivo As DataRow In DS_AuxDoctoFormatoUnico.ARCHIVOS.Rows
                ' Val reads the leading numeric part of the NID text. A non-numeric NID counts as
                ' 0 and so never raises the maximum.
                If lrowArchivo.RowState <> DataRowState.Deleted AndAlso CInt(Val(lrowArchivo("NID").ToString)) > lintUltimoID Then
                    lintUltimoID = CInt(Val(lrowArchivo("NID").ToString))
                End If
            Next
            data = obtenerArchivoSeleccionado(lstrNombre, lstrExtension)
            If data IsNot Nothing Then
                ' Doubling single quotes keeps the filter valid. A name like O'Brien.pdf becomes
                ' NOMBRE='O''Brien.pdf'.
                larrRows = DS_AuxDoctoFormatoUnico.ARCHIVOS.Select("NOMBRE='" & Replace(lstrNombre, "'", "''") & "'")
                If larrRows.Length = 0 Then
                    ' The new NID is one past the larger of the row count and the highest NID, as a
                    ' string. With 3 rows numbered 1 to 3, the new row gets "4".
                    DS_AuxDoctoFormatoUnico.ARCHIVOS.AddARCHIVOSRow((lintUltimoID + 1).ToString, data, lstrNombre, lstrExtension, "0")
                    DS_AuxDoctoFormatoUnico.ARCHIVOS.AcceptChanges()
                    btnBorrarArchivos.Enabled = True
                Else
                    MessageBox.Show("Archivo Duplicado por favor verifique")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens a double-clicked attachment. This happens only when its NID is not empty and the
    ''' user's company id is "1".
    ''' </summary>
    Private Sub gridArchivos_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles gridArchivos.DoubleClickCell
        Dim lstrNombreArchivo As String = ""
        Dim lstrTipoDocto As String = "L"
        If Not gridArchivos.ActiveRow.Cells("NID").Value.Equals("") Then
            If PAR_DatosUsuario.nidempresa = "1" Then
                ' obtenerDocumentoDeWs returns a file name, and mostrarContenidoDeArchivo then
                ' displays that name with document type "L" and the row's NID.
                lstrNombreArchivo = mdlGenerales.obtenerDocumentoDeWs(gridArchivos.ActiveRow.Cells("NID").Value, gridArchivos.ActiveRow.Cells("NOMBRE").Value)
                mdlGenerales.mostrarContenidoDeArchivo(Me, gobjDocumento, lstrNombreArchivo, "Contenido de Archivo", False, lstrTipoDocto, gridArchivos.ActiveRow.Cells("NID").Value)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Exports the vehicle grid, with its current layout, to an XLS file. The suggested name is
    ''' "Vehiculos " followed by the document code, for example "Vehiculos ABC1".
    ''' </summary>
    Private Sub btnXlsExpVehiculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXlsExpVehiculo.Click
        If gridColeccionVehiculos.Rows.Count > 0 Then
            ofdSaveFile.FileName = "Vehiculos " & txtCodigo.Text
            ofdSaveFile.DefaultExt = "xls"
            ofdSaveFile.Filter = "XLS files (*.xls)|*.xls"
            ofdSaveFile.InitialDirectory = PAR_DIRECTORIOROOT
            ' Cancelling the save dialog exits without exporting or showing a message.
            If ofdSaveFile.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            ugridExcelExporter.Export(gridColeccionVehiculos, ofdSaveFile.FileName)
            MsgBox("Lista de Vehiculos exportada")
        Else
            MsgBox("No existen Vehiculos a Exportar")
        End If
    End Sub
    ''' <summary>
    ''' Same export as for vehicles, for the personnel grid, with the suggested name "Personal "
    ''' plus the document code.
    ''' </summary>
    Private Sub btnXlsExpPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXlsExpPersonal.Click

        If gridColeccionPersonal.Rows.Count > 0 Then
            ofdSaveFile.FileName = "Personal " & txtCodigo.Text
            ofdSaveFile.DefaultExt = "xls"
            ofdSaveFile.Filter = "XLS files (*.xls)|*.xls"
            ofdSaveFile.InitialDirectory = PAR_DIRECTORIOROOT
            If ofdSaveFile.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            ugridExcelExporter.Export(gridColeccionPersonal, ofdSaveFile.FileName)
            MsgBox("Lista de Personal exportada")
        Else
            MsgBox("No existen Personal a Exportar")
        End If
    End Sub
    ''' <summary>
    ''' Attaches a chosen file to the personnel row currently selected in its binding source, and
    ''' marks personnel as modified.
    ''' </summary>
    Private Sub btnAddFilePersonal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddFilePersonal.Click
        ' Current is read before the file dialog, so the file is tied to the row that was selected
        ' when the button was clicked.
        Dim oRow As DataRowView = FORMATOUNICOPERSONALBindingSource.Current
        Dim lintUltimoID As Integer
        Dim data() As Byte = Nothing
        Dim larrRows As DataRow()
        Dim lstrNombre As String = ""
        Dim lstrExtension As String = ""

        ' Unlike the document attachments, the new NID here is just the row count plus one. With 2
        ' personnel files, the next one gets "3" whatever NIDs the existing files carry.
        lintUltimoID = DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Rows.Count
        data = obtenerArchivoSeleccionado(lstrNombre, lstrExtension)
        If data IsNot Nothing Then
            ' A name must be unused in both the personnel and the vehicle attachment tables. A
            ' file already attached to any vehicle is therefore rejected here too.
            larrRows = DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Select("NOMBRE='" & Replace(lstrNombre, "'", "''") & "'")
            If larrRows.Length = 0 Then
                larrRows = DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Select("NOMBRE='" & Replace(lstrNombre, "'", "''") & "'")
                If larrRows.Length = 0 Then
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.AddFORMATOUNICOPERSONAL_ARCHIVORow(oRow.Row, (lintUltimoID + 1).ToString, lstrNombre, "", "", data, lstrExtension)
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.AcceptChanges()
                    btnDelFilePersonal.Enabled = True
                    gblnSeModificoPersonal = True
                Else
                    MessageBox.Show("Archivo Duplicado por favor verifique")
                End If
            Else
                MessageBox.Show("Archivo Duplicado por favor verifique")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirror of btnAddFilePersonal_Click for the current vehicle row. It also checks both
    ''' attachment tables for the name and sets the vehicle modified flag.
    ''' </summary>
    Private Sub btnAddFileVehiculo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddFileVehiculo.Click
        Dim oRow As DataRowView = FORMATOUNICOVEHICULOSBindingSource.Current
        Dim lintUltimoID As Integer
        Dim data() As Byte = Nothing
        Dim larrRows As DataRow()
        Dim lstrNombre As String = ""
        Dim lstrExtension As String = ""

        ' The NID is the vehicle attachment count plus one. For example, with 4 existing files the
        ' new one gets "5".
        lintUltimoID = DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Rows.Count
        data = obtenerArchivoSeleccionado(lstrNombre, lstrExtension)
        If data IsNot Nothing Then
            larrRows = DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Select("NOMBRE='" & Replace(lstrNombre, "'", "''") & "'")
            If larrRows.Length = 0 Then
                larrRows = DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Select("NOMBRE='" & Replace(lstrNombre, "'", "''") & "'")
                If larrRows.Length = 0 Then
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AddFORMATOUNICOVEHICULO_ARCHIVORow(oRow.Row, (lintUltimoID + 1).ToString, lstrNombre, "", "", data, lstrExtension)
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AcceptChanges()
                    btnDelFileVehiculo.Enabled = True
                    gblnSeModificoVehiculos = True
                Else
                    MessageBox.Show("Archivo Duplicado por favor verifique")
                End If
            Else
                MessageBox.Show("Archivo Duplicado por favor verifique")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected rows of the personnel grid. Once the grid is empty, it disables both
    ''' file buttons for personnel.
    ''' </summary>
    Private Sub btnDelFilePersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelFilePersonal.Click
        gridColeccionPersonal.DeleteSelectedRows()
        If gridColeccionPersonal.Rows.Count = 0 Then
            btnAddFilePersonal.Enabled = False
            btnDelFilePersonal.Enabled = False
        End If
        ' The modified flag is set even when no row was selected and nothing was deleted.
        gblnSeModificoPersonal = True
    End Sub
    ''' <summary>
    ''' Vehicle counterpart of btnDelFilePersonal_Click. Once the vehicle grid is empty, it disables
    ''' both vehicle file buttons.
    ''' </summary>
    Private Sub btnDelFileVehiculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelFileVehiculo.Click
        gridColeccionVehiculos.DeleteSelectedRows()
        If gridColeccionVehiculos.Rows.Count = 0 Then
            btnAddFileVehiculo.Enabled = False
            btnDelFileVehiculo.Enabled = False
        End If
        gblnSeModificoVehiculos = True
    End Sub
End Class
