' Windows Forms MDI child for a customs document that spans several companies. The user moves
' companies from gridEmpresas into the selected grid backed by MAN_SELECT, attaches files to the
' ARCHIVOS table behind gridArchivos, and picks a movement type; type 2 also links an entry
' document. Signing builds a DS_doctoAduanaMult from gobjDocumentoAduana, with a header row plus
' company and file rows, saves it as XML and passes it to mostrarProcesoDeFirma. The toolbar
' arrows move gintPosicion through gobjParent.glstDocumentos and call Init again. State is shared
' through gobjDocumento, gobjDocumentoAduana, the DS_Auxiliar tables, the binding sources and the
' vArchivoCon counter.
Imports System.Web.Services.Protocols
Imports mdlGenerales
Imports System.Xml
Imports System.IO
Imports System.Web
Imports System.Web.Services
Imports System.ComponentModel
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports VALMELIX.HandlerRows
Imports VALMELIX.DS_EDICONTROL
Imports ChilkatDotNet2


Partial Public Class documentoAduanaMult
    Inherits System.Windows.Forms.Form

#Region " Codigo generado por el Diseñador de Windows Forms "

    'Definir formas MDI child del formMdiParent actual


#End Region
    ''' <summary>
    ''' Reads the file text only when the path is non-empty and exists. The DataSet it returns comes
    ''' from consultarIncidencias, and AcceptChanges marks its rows unchanged. On every failure path
    ''' it shows a message box and returns Nothing, so callers must test for Nothing.
    ''' </summary>
    Private Function crearDocumentoParaImpresion(ByVal pstrFirma As String) As DataSet
        '---------------------------------------------------------------------------------------
        ' Procedimiento : crearDocumentoParaImpresion
        ' DateTime      : 12/02/2007 16:29
        ' Purpose       : Creo un xml con los datos y el sello digital, para ser desplegado
        '                 a través del portal, para que se pueda imprimir en
        '                 crystal report.
        '---------------------------------------------------------------------------------------
        Dim xmlDContent, vErrores
        Dim dsDocumentoImpresion As New DS_Auxiliar
        Dim varRutaArchivoSin As String = ""
        Dim vSql As String = ""
        Try
            '*Verificar si existe el archivo
            If varRutaArchivoSin <> "" Then
                If File.Exists(varRutaArchivoSin) Then
                    '*Pudo recuperar y desencriptar el archivo
                    '*Leer todo el archivo
                    xmlDContent = File.ReadAllText(varRutaArchivoSin)
                    dsDocumentoImpresion = consultarIncidencias()
                    dsDocumentoImpresion.AcceptChanges()
                    Return dsDocumentoImpresion
                Else
                    MsgBox("El archivo no se encuentra, verifique")
                    Return Nothing
                End If
            Else
                MsgBox("El archivo no es legible, verifique")
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Removes the active row from the selected-companies grid and swaps the arrows so only the add
    ''' arrow is enabled. Nothing happens when the grid is empty or has no active row. Delete(False)
    ''' deletes without asking the user to confirm.
    ''' </summary>
    Private Sub btnIzquierda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzquierda.Click
        If gridEmpresasSeleccionada.Rows.Count > 0 Then
            If Not gridEmpresasSeleccionada.ActiveRow Is Nothing Then
                gridEmpresasSeleccionada.ActiveRow.Delete(False)
                btnDerecha.Enabled = True
                btnIzquierda.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies NID, NOMBRE and RECINTO from the active row of gridEmpresas into MAN_SELECT, unless a
    ''' row with that NID is already in gridEmpresasSeleccionada. For example, adding NID "7" twice
    ''' leaves one row. If gridEmpresas has no active row, reading its cells throws, and the catch
    ''' shows the message.
    ''' </summary>
    Private Sub btnDerecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDerecha.Click
        Dim i, rowMOv As Integer
        Dim NidMan, nombre, Recinto As String
        Dim esta As Boolean = False
        Try
            NidMan = gridEmpresas.ActiveRow.Cells("NID").Value.ToString()
            nombre = gridEmpresas.ActiveRow.Cells("NOMBRE").Value.ToString()
            Recinto = gridEmpresas.ActiveRow.Cells("RECINTO").Value.ToString()
            ' Linear scan that stops at the first match. Duplicates are checked only against rows
            ' currently present in the selected grid.
            For rowMOv = 0 To gridEmpresasSeleccionada.Rows.Count - 1
                If NidMan = gridEmpresasSeleccionada.Rows(rowMOv).Cells("NID").Value Then
                    esta = True
                    Exit For
                End If
            Next
            ' After a successful add, the add arrow is disabled and the remove arrow enabled, so
            ' companies move one per selection.
            If Not esta Then
                DS_Auxiliar.MAN_SELECT.AddMAN_SELECTRow(NidMan, nombre, Recinto)
                DS_Auxiliar.AcceptChanges()
                btnDerecha.Enabled = False
                btnIzquierda.Enabled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Sets odlgTextFile for a single file of any type that must exist, with its default extension
    ''' taken from obtenerDiaJuliano. A chosen file is accepted only if esTamañoDeArchivoValido
    ''' passes. Its full path goes into txtArchivo.Text and its bare name into Tag. agregarArchivos
    ''' then gets the full path as both name and description.
    ''' </summary>
    Private Sub abrirArchivoSamM3()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : abrirArchivoSamM3
        '---------------------------------------------------------------------------------------
        Try
            With odlgTextFile
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = obtenerDiaJuliano.ToString
                .DereferenceLinks = True
                .Filter = "All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Selecione su archivo ..."
                .ValidateNames = True

                If .ShowDialog = DialogResult.OK Then
                    If esTamañoDeArchivoValido(.FileName) Then
                        txtArchivo.Text = .FileName
                        txtArchivo.Tag = obtenerNombreDeArchivo(.FileName)
                        agregarArchivos("", txtArchivo.Text, txtArchivo.Text, "N")
                    Else
                        MsgBox("El tamaño del archivo excede el permitido (max 1.5mb), verifique !")
                    End If
                End If
            End With

        Catch ex As Exception
            ' Errors from the dialog or the size check are shown with the form caption as the
            ' title, and the text box is left unchanged.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub
    ''' <summary>
    ''' The button's caption decides what it does. With "Ver Archivo" it shows the path in
    ''' txtArchivo in mode "L"; with any other caption it opens the file picker. In view mode an
    ''' empty path falls through to the "no legible" message.
    ''' </summary>
    Private Sub btnLocalizarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivo.Click
        '---------------------------------------------------------------------------------------
        ' Procedimiento : btnLocalizarArchivo_Click
        ' DateTime      : 30/09/2006 12:16
        '---------------------------------------------------------------------------------------
        Dim varRutaArchivoSinFirma As String = txtArchivo.Text
        If btnLocalizarArchivo.Text = "Ver Archivo" Then
            If varRutaArchivoSinFirma <> "" Then
                mostrarContenidoDeArchivo(Me, gobjDocumento, varRutaArchivoSinFirma, "Contenido Archivo", True, "L", "")
                Exit Sub
            End If
            MsgBox("El archivo no es legible, verifique")
        Else
            abrirArchivoSamM3()
        End If

    End Sub
    ''' <summary>
    ''' The parent list is refreshed with ejecutarConsulta only when a parent exists and
    ''' gblnHuboCambios is set; the form closes in every case. VB's And evaluates both operands,
    ''' which is harmless here because the second is a plain flag.
    ''' </summary>
    Private Sub Salir()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : Salir
        ' DateTime      : 25/09/2006 12:57
        '---------------------------------------------------------------------------------------

        If Not gobjParent Is Nothing And gblnHuboCambios Then
            gobjParent.ejecutarConsulta()

        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds one ADUANA header row from gobjDocumentoAduana and its first documentoAduanaMultiple
    ''' entry, then adds EMPRESAS and ARCHIVOS child rows tied to that header. It writes the set as
    ''' XML named after codigo_de_documento and returns it. As a side effect it copies the form
    ''' caption into gobjDocumento's descripcion and asunto and creates a new gobjAduanaDocumento.
    ''' Any exception, such as an empty documentoAduanaMultiple, shows a message and returns
    ''' Nothing.
    ''' </summary>
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal As String) As DataSet
        '---------------------------------------------------------------------------------------
        ' Procedimiento : crearDocumentoParaFirma
        ' DateTime      : 06/10/2006 20:50
        '---------------------------------------------------------------------------------------

        Dim dsDocumentoFirma As New DS_doctoAduanaMult
        Dim vrow As DataRow()
        Dim cont As Int32
        Dim i As Integer
        Dim vFecha As String = ""
        Dim vHora As String = ""
        cont = 0
        Try

            '------
            gobjDocumento.descripcion = Me.Text
            gobjDocumento.asunto = Me.Text

            gobjAduanaDocumento = New VALMELIX.WSEDIV2ControlEJB.ClsAduanaMultiple

            ' Clearing the table first leaves the header table with exactly one row, so vrow(0)
            ' below is always the header just added.
            dsDocumentoFirma.ADUANA.Clear()
            dsDocumentoFirma.ADUANA.AcceptChanges()
            ' Only index 0 of documentoAduanaMultiple is read. The destination company and
            ' movement description columns get fixed text.
            dsDocumentoFirma.ADUANA.AddADUANARow(gobjDocumentoAduana.codigo_de_documento,
                                                         gobjDocumentoAduana.fechacreacion,
                                                         gobjDocumento.asunto,
                                                         gobjDocumentoAduana.nidusuario,
                                                         gobjDocumentoAduana.tipodocumento,
                                                         gobjDocumento.descripcion,
                                                         gobjDocumentoAduana.documentoAduanaMultiple(0).comentarios,
                                                         gobjDocumentoAduana.nidempresa,
                                                         "empresa destino",
                                                         gobjDocumentoAduana.documentoAduanaMultiple(0).tipomovimiento,
                                                         "DESCRIPCION MOVIMIENTO",
                                                         gobjDocumentoAduana.documentoAduanaMultiple(0).finicioOperacion,
                                                         gobjDocumentoAduana.documentoAduanaMultiple(0).ffinOperacion,
                                                         gobjDocumentoAduana.documentoAduanaMultiple(0).referencia,
                                                         gobjDocumentoAduana.documentoAduanaMultiple(0).referenciaAduana,
                                                         gobjDocumentoAduana.documentoAduanaMultiple(0).niddocumentoEntrada)
            dsDocumentoFirma.ADUANA.AcceptChanges()
            ' Select() with no filter returns every row. That is just the single header, which
            ' becomes the parent row of the child rows below.
            vrow = dsDocumentoFirma.ADUANA.Select()


            If Not gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas Is Nothing Then
                If gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length > 0 Then
                    ' For is inclusive, so the upper bound is Length - 1. With three companies
                    ' where the middle one is Nothing, i runs 0, 1, 2 and two EMPRESAS rows are
                    ' added.
                    cont = gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length - 1
                    For i = 0 To cont
                        If Not gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas(i) Is Nothing Then
                            dsDocumentoFirma.EMPRESAS.AddEMPRESASRow(vrow(0),
                                                                          gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas(i).nidempresa,
                                                                          gobjDocumentoAduana.documentoAduanaMultiple(0).aduanaMultipleEmpresas(i).nombre)
                            dsDocumentoFirma.EMPRESAS.AcceptChanges()
                        End If
                    Next
                End If
            End If
            If Not gobjDocumentoAduana.relacion_Archivos Is Nothing Then
                If gobjDocumentoAduana.relacion_Archivos.Length > 0 Then
                    ' Same bounds as the company loop. Entries that are Nothing are skipped, so
                    ' the ARCHIVOS row count can be lower than relacion_Archivos.Length.
                    cont = gobjDocumentoAduana.relacion_Archivos.Length - 1
                    For i = 0 To cont
                        If Not gobjDocumentoAduana.relacion_Archivos(i) Is Nothing Then
                            ' The four trailing numeric columns are written as zero for every
                            ' file.
                            dsDocumentoFirma.ARCHIVOS.AddARCHIVOSRow(vrow(0),
                                                                          gobjDocumentoAduana.relacion_Archivos(i).archivo,
                                                                          gobjDocumentoAduana.relacion_Archivos(i).nombre,
                                                                          gobjDocumentoAduana.relacion_Archivos(i).descripcion,
                                                                          0, 0, 0, 0)
                            dsDocumentoFirma.ARCHIVOS.AcceptChanges()
                        End If
                    Next
                End If
            End If
            dsDocumentoFirma.AcceptChanges()
            ' The target is the ORIGINAL folder under Application.StartupPath. If that folder does
            ' not exist, WriteXml throws, and the catch turns that into a message and Nothing.
            dsDocumentoFirma.WriteXml(Application.StartupPath & "\ORIGINAL\" & gobjDocumentoAduana.codigo_de_documento & ".xml")

            Return dsDocumentoFirma

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The file names come from gobjDocumento.codigo: codigo "A12" gives "A12.xml" for the original
    ''' and "fA12.xml" for the signed copy. It returns False when crearDocumentoParaFirma gives
    ''' Nothing; otherwise it returns whatever mostrarProcesoDeFirma reports. There is no As clause,
    ''' so the Boolean comes back typed as Object.
    ''' </summary>
    Private Function firmarDocumentoDigitalmente()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : firmarDocumentoDigitalmente
        '---------------------------------------------------------------------------------------

        Dim strNombreArchivoOriginal As String = gobjDocumento.codigo & ".xml"
        Dim strNombreArchivoFirmado As String = "f" & gobjDocumento.codigo & ".xml"
        Dim dsDocumentoFirma As DataSet
        '-------------------------
        Dim xmlDContent, vrtNombreArchivoSinFirma, Responsepath As String
        Dim blnFirmadoExitoso As Boolean = False
        Dim result As String
        '-------------------------
        dsDocumentoFirma = crearDocumentoParaFirma(strNombreArchivoOriginal)
        If Not dsDocumentoFirma Is Nothing Then
            blnFirmadoExitoso = mostrarProcesoDeFirma(dsDocumentoFirma,
                                                      strNombreArchivoOriginal,
                                                      strNombreArchivoFirmado,
                                                      Me,
                                                      gobjDocumento.nid,
                                                      result,
                                                      gobjDocumento.tipodocumento,
                                                      True)
        End If
        Return blnFirmadoExitoso
    End Function

    ''' <summary>
    ''' Calls autoasignar only when nidautoasignado is empty. A document that already has a value
    ''' there makes this return False, the same as a failed assignment.
    ''' </summary>
    Private Function autoasignarDocumento() As Boolean
        '---------------------------------------------------------------------------------------
        ' Procedimiento : autoasignarDocumento
        ' DateTime      : 06/10/2006 20:49
        '---------------------------------------------------------------------------------------
        Dim blnautoasignado As Boolean = False

        If gobjDocumento.nidautoasignado = "" Then
            blnautoasignado = gobjDocumento.autoasignar("", "")
        End If
        Return blnautoasignado

    End Function

    ''' <summary>
    ''' Runs the catalog search "BUQUESPROGRAMADOS_ATRACADOS" against the "WS" source. The returned
    ''' collection replaces the one created just above and is tested for Nothing and for zero items.
    ''' </summary>
    Private Sub buscarTodosLosViajesWS()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : buscarTodosLosViajesWS
        ' DateTime      : 28/11/2006 13:19
        '---------------------------------------------------------------------------------------
        Dim columColeccion As Collection
        columColeccion = New Collection
        '---------------------------------------------------
        columColeccion = busquedaEnCatalogo("BUQUESPROGRAMADOS_ATRACADOS", "WS", , , , , , , True)
        If Not columColeccion Is Nothing Then
            If columColeccion.Count > 0 Then


            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the web-service variant, but with catalog "BUQUESPROGRAMADOS" and source "DS".
    ''' </summary>
    Private Sub buscarTodosLosViajesDS()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : buscarTodosLosViajesDS
        ' DateTime      : 28/11/2006 16:54
        '---------------------------------------------------------------------------------------
        Dim columColeccion As Collection
        columColeccion = New Collection
        '---------------------------------------------------
        columColeccion = busquedaEnCatalogo("BUQUESPROGRAMADOS", "DS", , , , , , , True)
        If Not columColeccion Is Nothing Then
            If columColeccion.Count > 0 Then


            End If
        End If

    End Sub

    ''' <summary>
    ''' Selecting all text on focus makes typing replace the whole path.
    ''' </summary>
    Private Sub txtArchivo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtArchivo.GotFocus
        txtArchivo.SelectAll()
    End Sub

    ''' <summary>
    ''' Clearing the path also clears Tag, which holds the bare file name set in abrirArchivoSamM3,
    ''' so the two values stay in step.
    ''' </summary>
    Private Sub txtArchivo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtArchivo.LostFocus
        If txtArchivo.Text = "" Then
            txtArchivo.Tag = ""
        End If
    End Sub

    ''' <summary>
    ''' The handler name mentions txtComentarios, but it is wired to txtDescripcion.
    ''' </summary>
    Private Sub txtComentarios_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescripcion.GotFocus
        txtDescripcion.SelectAll()
    End Sub


    Private Sub muestraEnvioSip()
    End Sub

    Private Sub tlbarBtnEnviarApi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnEnviarApi.Click

        muestraEnvioSip()

    End Sub
#Region "Toolbar"

    ''' <summary>
    ''' Moves one step back in gobjParent.glstDocumentos and reloads the form through Init for the
    ''' document at that position. Pressing at position 0 keeps it at 0, disables the left arrow and
    ''' reloads document 0. Stepping from 1 to 0 leaves the left arrow enabled until the next press.
    ''' </summary>
    Private Sub unDocumentoAtras()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : unDocumentoAtras
        ' DateTime      : 05/12/2006 09:53
        '---------------------------------------------------------------------------------------
        Dim gintUltimaPosicionGlstInc As Integer = 0

        If Not gobjParent.glstDocumentos Is Nothing Then
            gintUltimaPosicionGlstInc = gobjParent.glstDocumentos.Length - 1

            If gintPosicion <= 0 Then
                tlbarBtnIzq.Enabled = False
                gintPosicion = 0
            Else
                gintPosicion = gintPosicion - 1
                tlbarBtnDer.Enabled = True
            End If
            gobjDocumento = gobjParent.glstDocumentos(gintPosicion)
            Init(gobjDocumento.nidestado_proceso, gobjDocumento.tipodocumento, gobjDocumento.nidrolusuario, gobjDocumento, gobjParent)
        End If

    End Sub
    ''' <summary>
    ''' Moves one step forward and reloads through Init. The first forward step after the initial
    ''' list clears gblnesListaInicial and enables the left arrow. The position is clamped at Length
    ''' - 1: with five documents, position 4 stays 4 and the right arrow is disabled.
    ''' </summary>
    Private Sub unDocumentoAdelante()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : unDocumentoAdelante
        ' DateTime      : 05/12/2006 10:01
        '---------------------------------------------------------------------------------------
        Dim gintUltimaPosicionGlstInc As Integer = 0


        If gblnesListaInicial Then
            gblnesListaInicial = False
            tlbarBtnIzq.Enabled = True
        End If
        'se detecto que da Null Reference, se le agrego esta condicion
        If Not gobjParent.glstDocumentos Is Nothing Then
            gintUltimaPosicionGlstInc = gobjParent.glstDocumentos.Length - 1

            If gintPosicion >= gintUltimaPosicionGlstInc Then
                tlbarBtnDer.Enabled = False
                gintPosicion = gintUltimaPosicionGlstInc
            Else
                gintPosicion = gintPosicion + 1
            End If
            gobjDocumento = gobjParent.glstDocumentos(gintPosicion)
            Init(gobjDocumento.nidestado_proceso, gobjDocumento.tipodocumento, gobjDocumento.nidrolusuario, gobjDocumento, gobjParent)
        End If

    End Sub

    Private Sub tlbarBtnIzq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIzq.Click
        '---------------------------------------------------------------------------------------
        ' Procedimiento : tlbarBtnIzq_Click
        ' DateTime      : 05/12/2006 09:51
        '---------------------------------------------------------------------------------------

        unDocumentoAtras()
    End Sub
    Private Sub tlbarBtnDer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDer.Click
        '---------------------------------------------------------------------------------------
        ' Procedimiento : tlbarBtnDer_Click
        ' DateTime      : 05/12/2006 09:52
        '---------------------------------------------------------------------------------------
        unDocumentoAdelante()
    End Sub
#End Region

    ''' <summary>
    ''' The bare file name is the duplicate key. Single quotes are doubled so a name like
    ''' O'Brien.txt does not break the Select filter expression. Each new row gets the next
    ''' vArchivoCon value, which only ever increases, and the literal state "L". Its second column
    ''' is left empty, which later marks the row as a local file. The binding source is set again
    ''' after each add.
    ''' </summary>
    Private Sub agregarArchivos(ByVal pNid As String, ByVal pNombre As String, ByVal pDescripcion As String, ByVal pEstado As String)
        '---------------------------------------------------------------------------------------
        ' Procedimiento : agregarArchivos
        ' DateTime      : 3/07/2015 17:07
        ' Purpose       : Agregar Archivos al grid de archivos Adjuntos
        '---------------------------------------------------------------------------------------
        Dim i As Integer = 1
        Try
            Dim rows() As DataRow = DS_Auxiliar.ARCHIVOS.Select("NOMBRE='" & Replace(obtenerNombreDeArchivo(pNombre), "'", "''") & "'")
            If rows.Length = 0 Then
                vArchivoCon = vArchivoCon + 1
                DS_Auxiliar.ARCHIVOS.AddARCHIVOSRow(pNid, "", obtenerNombreDeArchivo(pNombre), pDescripcion, 0, 0, 0, vArchivoCon, "L")
                DS_Auxiliar.ARCHIVOS.AcceptChanges()
                ARCHIVOSBindingSource.DataSource = DS_Auxiliar.ARCHIVOS
            Else
                MessageBox.Show("Archivo Duplicado por favor verifique")
            End If
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & Chr(10) & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes every row whose PREALTA equals the active row's PREALTA. The value is inserted
    ''' without quotes, so the filter treats it as a number. Select returns an array snapshot, so
    ''' removing rows inside the loop does not disturb the iteration. Any exception, such as no
    ''' active row, shows the generic message.
    ''' </summary>
    Private Sub btnBorrarArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarArchivos.Click
        '---------------------------------------------------------------------------------------
        ' Procedimiento : btnBorrarArchivos_Click
        ' DateTime      : 04/04/2007 11:48
        '---------------------------------------------------------------------------------------
        Try
            If Me.ARCHIVOSBindingSource.Count > 0 Then

                Dim rows() As DataRow = DS_Auxiliar.ARCHIVOS.Select("PREALTA=" & gridArchivos.ActiveRow.Cells("PREALTA").Value.ToString)
                For Each row As DataRow In rows
                    DS_Auxiliar.ARCHIVOS.RemoveARCHIVOSRow(row)
                    DS_Auxiliar.ARCHIVOS.AcceptChanges()
                Next

            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglon de la carga a borrar")
        End Try
    End Sub

    ''' <summary>
    ''' A non-empty CODIGO means the file is already stored. For company "1" it is fetched with
    ''' obtenerDocumentoDeWs and shown in mode "L"; other companies pass the name in mode "E"
    ''' together with the code. An empty CODIGO means a local file, shown from DESCRIPCION, which
    ''' holds the full path that abrirArchivoSamM3 passed in.
    ''' </summary>
    Private Sub gridArchivos_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles gridArchivos.DoubleClickCell
        Dim vRuta As String = ""
        Dim Vop As String = "L"
        If Not gridArchivos.ActiveRow.Cells("CODIGO").Value.Equals("") Then
            If PAR_DatosUsuario.nidempresa = "1" Then
                vRuta = obtenerDocumentoDeWs(gridArchivos.ActiveRow.Cells("CODIGO").Value, gridArchivos.ActiveRow.Cells("NOMBRE").Value)
            Else
                vRuta = gridArchivos.ActiveRow.Cells("NOMBRE").Value
                Vop = "E"
            End If

            mostrarContenidoDeArchivo(Me, gobjDocumento, vRuta, "Contenido de Archivo", False, Vop, gridArchivos.ActiveRow.Cells("CODIGO").Value)

        Else
            mostrarContenidoDeArchivo(Me, gobjDocumento, gridArchivos.ActiveRow.Cells("DESCRIPCION").Value.ToString(), "Contenido de Archivo", False, "L", "")
        End If


    End Sub
    ''' <summary>
    ''' Only the first entry of gobjAnexos is fetched. An empty path from obtenerDocumentoDeWs leads
    ''' to the "no legible" message.
    ''' </summary>
    Private Sub MostrarArchivo()
        '---------------------------------------------------------------------------------------
        ' Procedimiento : MostrarArchivo
        ' DateTime      : 04-03-09 08:36
        '---------------------------------------------------------------------------------------

        Dim varRutaArchivoSinFirma As String

        If Not gobjAnexos Is Nothing Then

            varRutaArchivoSinFirma = obtenerDocumentoDeWs(gobjAnexos(0).nidarchivo, gobjAnexos(0).nombrearchivo)
            If varRutaArchivoSinFirma <> "" Then
                mostrarContenidoDeArchivo(Me, gobjDocumento, varRutaArchivoSinFirma, "Contenido Shipparticulars", False, "L", "")
                Exit Sub
            End If
            MsgBox("El archivo no es legible, verifique")
        End If

    End Sub
    ''' <summary>
    ''' Unlike btnDerecha, this adds to MAN_SELECT with no duplicate check. It then rebinds
    ''' MANSELECTBindingSource to DS_Auxiliar with the MAN_SELECT member.
    ''' </summary>
    Private Sub agregarEmpresas(ByVal pNidMan As String, ByVal pNombre As String, ByVal pRecinto As String)
        '---------------------------------------------------------------------------------------
        ' Procedimiento : agregarEmpresas
        ' DateTime      : 3/07/2015 17:07
        ' Purpose       : Agregar Empresas al grid de empresas seleccionadas
        '---------------------------------------------------------------------------------------
        Dim i As Integer = 1
        Try
            DS_Auxiliar.MAN_SELECT.AddMAN_SELECTRow(pNidMan, pNombre, pRecinto)
            DS_Auxiliar.MAN_SELECT.AcceptChanges()
            MANSELECTBindingSource.DataSource = DS_Auxiliar
            MANSELECTBindingSource.DataMember = "MAN_SELECT"


        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & Chr(10) & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Movement type 2 shows and enables the entry-document label, text box and search button. Any
    ''' other selected value hides them and clears TxtCodigoEntrada, so a previously linked entry
    ''' does not remain. With no value selected, nothing changes.
    ''' </summary>
    Private Sub ValidacionTipoMovimiento()

        If cmbTipoMovimiento.Value <> Nothing Then
            If cmbTipoMovimiento.Value = 2 Then
                lblDocEntrada.Visible = True
                txtDocEntrada.Visible = True
                txtDocEntrada.Enabled = True
                btnBuscarDocumento.Visible = True
                btnBuscarDocumento.Enabled = True
            Else


                lblDocEntrada.Visible = False
                txtDocEntrada.Visible = False
                txtDocEntrada.Enabled = False
                btnBuscarDocumento.Visible = False
                btnBuscarDocumento.Enabled = False
                TxtCodigoEntrada.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searches the "EJBDocumentos" catalog through "WS", filtered by gTipoDocumento and the
    ''' current movement type. The collection is 1-based: item 1 goes to TxtCodigoEntrada and item 2
    ''' to txtDocEntrada. An empty collection shows a message; a Nothing result shows none.
    ''' </summary>
    Private Sub btnBuscarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDocumento.Click
        Dim columColeccion As Collection
        columColeccion = New Collection
        '----------------------------------


        columColeccion = mdlGenerales.busquedaEnCatalogo("EJBDocumentos", "WS", gTipoDocumento, cmbTipoMovimiento.Value, "DS_EDICONTROL", "B")
        If Not columColeccion Is Nothing Then
            If columColeccion.Count > 0 Then
                Me.TxtCodigoEntrada.Text = columColeccion(1)
                Me.txtDocEntrada.Text = columColeccion(2)

            Else
                MsgBox("No existen Documentos de Entrada")

            End If

        End If
    End Sub
    ''' <summary>
    ''' Both branches end with a new documentoAduanaMult stored in gfrmAduanaMultiple. That form is
    ''' placed under FPrincipal, initialised in the Terminado state with the caller's role and
    ''' action, then shown above other windows.
    ''' </summary>
    Private Sub llamarFormaAduanaMultiple(ByVal pObjeto As Object, ByVal pTipodocumento As String, ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento)
        '---------------------------------------------------------------------------------------
        ' Nombre del procedimiento: llamarFormaAduanaMultiple
        ' Fecha                   : 05/12/2006 09:12
        '---------------------------------------------------------------------------------------
        ' Definir formas MDI child de formMdiPa
        If gfrmAduanaMultiple Is Nothing Then
            gfrmAduanaMultiple = New documentoAduanaMult
        Else
            gfrmAduanaMultiple = Nothing
            gfrmAduanaMultiple = New documentoAduanaMult
        End If
        gfrmAduanaMultiple.MdiParent = FPrincipal
        gfrmAduanaMultiple.Init(enumEstadoDeDocumento.Terminado, pTipodocumento, pObjeto.nidrolusuario, pObjeto, , penumAccionInicialDeDocumento)
        '--------------------------------------------------------------------
        gfrmAduanaMultiple.Show()
        gfrmAduanaMultiple.TopMost = True


    End Sub
    ''' <summary>
    ''' Only runs when an entry document is linked. It builds a clDocumento with nid from
    ''' TxtCodigoEntrada, codigo from txtDocEntrada, and the user's company and gTipoDocumento. It
    ''' then opens that document in a separate form with SinAccion.
    ''' </summary>
    Private Sub txtDocEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDocEntrada.DoubleClick
        '---------------------------------------------------------------------------------------
        ' Nombre del procedimiento: txtDocEntrada_Click
        ' Fecha                   : 13/09/2005 08: 35:47 a.m.
        '---------------------------------------------------------------------------------------
        Dim gobjdoc As New clDocumento

        If Me.TxtCodigoEntrada.Text.Length > 0 Then


            gobjdoc.nid = Me.TxtCodigoEntrada.Text
            gobjdoc.codigo = txtDocEntrada.Text
            gobjdoc.nidempresa = PAR_DatosUsuario.nidempresa
            gobjdoc.tipodocumento = gTipoDocumento


            Me.llamarFormaAduanaMultiple(gobjdoc, gTipoDocumento, enumAccionesDeDocumento.SinAccion)
        End If

    End Sub
    ''' <summary>
    ''' The current gobjDocumento reference is saved before Nuevo runs, so the entry fields below
    ''' use the document that was shown before. Setting movement type 2 and calling
    ''' ValidacionTipoMovimiento shows the entry controls. Disabling the search button and locking
    ''' the movement type keep that link fixed.
    ''' </summary>
    Private Sub GenerarDeEntrada()
        Dim gobjDocumentoCopia As New clDocumento
        Try
            gobjDocumentoCopia = gobjDocumento
            pTipoRolDocumento = 1
            Nuevo()
            Me.cmbTipoMovimiento.Value = 2
            Me.ValidacionTipoMovimiento()
            Me.txtDocEntrada.Text = gobjDocumentoCopia.codigo
            Me.TxtCodigoEntrada.Text = gobjDocumentoCopia.nid
            Me.btnBuscarDocumento.Enabled = False
            Me.cmbTipoMovimiento.ReadOnly = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Every change of movement type re-applies the rules for showing and clearing the
    ''' entry-document controls.
    ''' </summary>
    Private Sub cmbTipoMovimiento_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoMovimiento.ValueChanged
        Me.ValidacionTipoMovimiento()
    End Sub


End Class
