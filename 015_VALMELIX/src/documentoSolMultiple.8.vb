' Validation and action helpers for a multi-use request form. The Boolean checks read the cargo,
' vehicle, duplicate-vehicle, container and warehouse-movement grids, the article-type text box
' and the origin and destination combos, and return False when something the current data requires
' is missing. validarPesoYCantidadDeAutos rewrites the first cargo row from the vehicle grid. The
' other methods act on the shared gobjDocumento and gobjSolicitudMultiple objects to check
' assignment, sign, reject, cancel, print a Crystal report and load incidences from a web service.
' Several checks test the same embalaje codes "16", "133", "101" and "109".
Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

#Region "Declaraciones de variables generales "

#End Region

#Region "Funciones de Validacion"

    ''' <summary>
    ''' Any row at all counts; the cell contents are not inspected.
    ''' </summary>
    Private Function validaExistenciaDeMercancia() As Boolean
        Dim valida As Boolean
        valida = True
        If Me.gridCarga.Rows.Count = 0 Then
            valida = False
        End If
        Return valida
    End Function
    ''' <summary>
    ''' True means the check passes. It returns False only when some cargo row has one of the four
    ''' embalaje codes and the duplicate-vehicle grid has rows, unless gblnSeModificoVehiculos is
    ''' set. Example: a row with "133", two duplicate rows and the flag False give False.
    ''' </summary>
    Private Function existenVehiculosDuplicados() As Boolean
        Dim valida As Boolean
        Dim existeEmbalaje As Boolean
        valida = True
        existeEmbalaje = False
        Dim i As Integer = 0

        For i = 0 To gridCarga.Rows.Count - 1
            If gridCarga.Rows(i).Cells("embalaje").Value.ToString = "16" Or gridCarga.Rows(i).Cells("embalaje").Value.ToString = "133" _
                Or gridCarga.Rows(i).Cells("embalaje").Value.ToString = "101" Or gridCarga.Rows(i).Cells("embalaje").Value.ToString = "109" Then
                existeEmbalaje = True
                Exit For
            End If
        Next

        If existeEmbalaje And (gridVehiculosDuplicados.Rows.Count > 0) Then
            valida = False
            If gblnSeModificoVehiculos Then
                valida = True
            End If
        End If

        Return valida
    End Function
    ''' <summary>
    ''' The scan stops once a row from each group has been found, so both checks below can
    ''' fail, whatever the order of the rows.
    ''' </summary>
    Private Function validaExistenciaDeContenedoresOAutosPorEmbalaje() As Boolean
        Dim valida As Boolean
        Dim i As Integer = 0
        Dim embalaje As String = ""
        Dim existeAsterisco As Boolean = False
        Dim existeEmbalaje As Boolean = False

        valida = True
        ' Rows with code "1" are tracked apart from the four vehicle codes, and any other code is
        ' ignored.
        For i = 0 To gridCarga.Rows.Count - 1
            If gridCarga.Rows(i).Cells("embalaje").Value.ToString = "16" Or gridCarga.Rows(i).Cells("embalaje").Value.ToString = "133" _
            Or gridCarga.Rows(i).Cells("embalaje").Value.ToString = "101" Or gridCarga.Rows(i).Cells("embalaje").Value.ToString = "109" Then
                existeAsterisco = True
                If existeEmbalaje Then Exit For
            Else
                If gridCarga.Rows(i).Cells("embalaje").Value.ToString = "1" Then
                    existeEmbalaje = True
                    If existeAsterisco Then Exit For
                End If
            End If
        Next
        ' Vehicle-code rows need at least one vehicle row, and code "1" rows need at least one
        ' container row. Example: rows "1" and "16" with containers but no vehicles give False.
        If existeAsterisco And gridVehiculos.Rows.Count = 0 Then
            valida = False
        End If
        If existeEmbalaje And gridContenedores.Rows.Count = 0 Then
            valida = False
        End If
        Return valida
    End Function
    Private Function validaExistenciaDeContenedoresPorArticulo() As Boolean
        Dim valida As Boolean
        Dim i As Integer = 0
        Dim existeArticulo As Boolean = False
        valida = True
        ' The "0" prefix makes an empty box parse as 0 instead of failing, and "4" becomes "04",
        ' which is 4. Text that is not numeric makes CInt throw. Type 4 needs at least one
        ' container row or one vehicle row.
        If CInt("0" + Me.txtTipoDeArticulo.Text) = 4 Then
            existeArticulo = True
        End If
        If existeArticulo Then
            If gridContenedores.Rows.Count = 0 And gridVehiculos.Rows.Count = 0 Then
                valida = False
            End If
        End If

        Return valida
    End Function
    Private Function validaExistenciaDeAlmacen() As Boolean
        Dim valida As Boolean
        Dim i As Integer = 0
        Dim existeArticulo As Boolean = False

        valida = True
        ' Article types 2, 4 and 5 require at least one warehouse-movement row. Other types,
        ' including an empty box that parses as 0, pass.
        If CInt("0" + Me.txtTipoDeArticulo.Text) = 2 Or CInt("0" + Me.txtTipoDeArticulo.Text) = 4 Or CInt("0" + Me.txtTipoDeArticulo.Text) = 5 Then
            existeArticulo = True
        End If

        If existeArticulo And gridMovAlmacenes.Rows.Count = 0 Then
            valida = False
        End If

        Return valida
    End Function

    Private Function validaSiEsTransferencia() As Boolean
        Dim valida As Boolean
        Dim i As Integer = 0
        Dim existeArticulo As Boolean = False
        valida = True
        ' Types 3 and 5 need both a distinct origin and a distinct destination.
        If CInt("0" + Me.txtTipoDeArticulo.Text) = 3 Or CInt("0" + Me.txtTipoDeArticulo.Text) = 5 Then
            existeArticulo = True
        End If
        If existeArticulo Then
            ' The values are compared as numbers after the "0" prefix, so "07" and "7" count as
            ' the same place and fail the check.
            If Me.cmbRecintoOrigen.Value = "" Or Me.cmbRecintoDestino.Value = "" Or (CInt("0" & Me.cmbRecintoOrigen.Value) = CInt("0" & Me.cmbRecintoDestino.Value)) Then
                valida = False
            End If
        End If

        Return valida
    End Function
    ''' <summary>
    ''' Runs only when both the vehicle and cargo grids have rows, and treats cargo row 0 as the
    ''' general record. Each vehicle row counts as one unit, and weights are summed with Val, which
    ''' reads the leading number, so "1500 kg" gives 1500 and "" gives 0.
    ''' </summary>
    Private Sub validarPesoYCantidadDeAutos()
        Dim valida As Boolean = True
        Dim cantidadAutos, pesoAutos, cantidadGeneral, pesoGeneral As Double
        Dim contratoMarcas, contratoDescripcion As Dictionary(Of String, String)
        Dim i As Integer = 0

        cantidadAutos = 0
        pesoAutos = 0

        cantidadGeneral = 0
        pesoGeneral = 0

        contratoMarcas = New Dictionary(Of String, String)
        contratoDescripcion = New Dictionary(Of String, String)

        Dim strMarcas, strModelos As String
        strMarcas = ""
        strModelos = ""

        If gridVehiculos.Rows.Count > 0 And gridCarga.Rows.Count > 0 Then
            cantidadGeneral = Val(gridCarga.Rows(0).Cells("Cantidad").Value.ToString)
            pesoGeneral = Val(gridCarga.Rows(0).Cells("Peso").Value.ToString)

            For i = 0 To gridVehiculos.Rows.Count - 1
                cantidadAutos = cantidadAutos + 1
                pesoAutos = pesoAutos + Val(gridVehiculos.Rows(i).Cells("Peso").Value.ToString)

                strMarcas = gridVehiculos.Rows(i).Cells("Marca").Value
                strModelos = gridVehiculos.Rows(i).Cells("Modelo").Value
                ' The dictionaries act as sets, so a brand or model repeated across vehicles is
                ' kept once.
                If Not contratoMarcas.ContainsKey(strMarcas) Then
                    contratoMarcas.Add(strMarcas, strMarcas)
                End If
                If Not contratoDescripcion.ContainsKey(strModelos) Then
                    contratoDescripcion.Add(strModelos, strModelos)
                End If

            Next
            ' When the totals differ the user is only informed. The counted values overwrite row 0
            ' either way.
            If cantidadGeneral <> cantidadAutos Or pesoGeneral <> pesoAutos Then
                MsgBox("La cantidad de unidades y Peso es diferente a lo especificado de manera general, " & vbNewLine & "se tomara en cuenta el conteo de registros : " & _
                       vbNewLine & "Cantidad : " & cantidadAutos & vbNewLine & "Peso     : " & pesoAutos)
            End If

            gridCarga.Rows(0).Cells("Cantidad").Value = cantidadAutos
            gridCarga.Rows(0).Cells("Peso").Value = pesoAutos

            strMarcas = ""
            strModelos = ""

            Dim kvp As KeyValuePair(Of String, String)
            Dim kvpDesc As KeyValuePair(Of String, String)

            ' Each value is followed by a comma, and the trailing comma is cut below. Example:
            ' brands A, B, A give "A,B".
            For Each kvp In contratoMarcas
                strMarcas += kvp.Value + ","
            Next

            For Each kvpDesc In contratoDescripcion
                strModelos += kvpDesc.Value + ","
            Next
            If strMarcas.Length > 0 Then
                strMarcas = strMarcas.Substring(0, strMarcas.Length - 1)
                gridCarga.Rows(0).Cells("Marcas").Value = strMarcas
            End If

            If strModelos.Length > 0 Then
                strModelos = strModelos.Substring(0, strModelos.Length - 1)
                gridCarga.Rows(0).Cells("DescMercancia").Value = strModelos
            End If
        End If

    End Sub
    ''' <summary>
    ''' Turns a control's content into a string. An empty Text or a Nothing value becomes the
    ''' literal "NULL", and an unlisted control type gives "". The parameter is Object, so .Text and
    ''' .value are resolved at run time.
    ''' </summary>
    Private Function validaNulosDeControl(ByVal pobjControl As Object) As String
        Dim strValorDeControl As String = ""

        If TypeOf pobjControl Is TextBox Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraTextEditor Then
            ' In VB, Nothing compares equal to "", so the first test already catches a Text of
            ' Nothing.
            If pobjControl.Text = "" Or pobjControl.Text Is Nothing Then
                strValorDeControl = "NULL"
            Else
                strValorDeControl = pobjControl.Text
            End If
        ElseIf TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraNumericEditor Or TypeOf pobjControl Is DateTimePicker _
        Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraDateTimeEditor Or TypeOf pobjControl Is ComboBox _
         Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraOptionSet Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraComboEditor _
         Or TypeOf pobjControl Is Infragistics.Win.UltraWinGrid.UltraCombo Then
            If pobjControl.value Is Nothing Then
                strValorDeControl = "NULL"
            Else
                strValorDeControl = pobjControl.value
            End If
        End If
        Return strValorDeControl
    End Function

    ''' <summary>
    ''' gobjDocumento is reloaded first, and a failed consultar gives False. In normal mode, an
    ''' assignee of "1" passes; any other assignee must be the current user unless the document is
    ''' Terminado. In auto-assignment mode it passes only when nobody is assigned. Example: normal
    ''' mode, assignee "25", user 30, not Terminado gives False.
    ''' </summary>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean
        Dim existe As Boolean = True
        'hacemos un select para hacer un check en la base de datos si existe la solicitud
        If gobjDocumento.consultar Then
            If Not pstrEsAutoasignacion Then
                If gobjDocumento.nidautoasignado <> "1" Then
                    If Not gobjDocumento.nidautoasignado = PAR_DatosUsuario.nidusuario.ToString AndAlso gEstadoDocumentoActual <> mdlGenerales.enumEstadoDeDocumento.Terminado Then
                        existe = False
                    End If
                End If
            Else
                If gobjDocumento.nidautoasignado <> "" Then
                    existe = False
                End If
            End If
        Else
            existe = False
        End If
        Return existe
    End Function

    ''' <summary>
    ''' Returns 0 when no prompt applies: no request, not an "E" maneuver with article "1" or "2",
    ''' or an empty entry folio. It returns 2 when the user answers No and 1 when the user answers
    ''' Yes.
    ''' </summary>
    Private Function validarSiCancelaFolio() As Integer
        Dim resp As Integer
        resp = 0
        If Not gobjSolicitudMultiple Is Nothing Then
            If gobjSolicitudMultiple.Tipo_Maniobra = "E" And (gobjSolicitudMultiple.Articulo = "1" Or gobjSolicitudMultiple.Articulo = "2") Then
                If gobjSolicitudMultiple.Folio_Entrada <> "" Then
                    resp = 2
                    If MsgBox("¿Deseas cancelar el Folio " & gobjSolicitudMultiple.Folio_Entrada & " de entrada ?", MsgBoxStyle.YesNo, "ValmeLix") = MsgBoxResult.Yes Then
                        resp = 1
                    End If
                End If
            End If
        End If
        Return resp
    End Function
    Private Function firmarDocumento() As Boolean
        Dim respuesta As Boolean = False
        ' The result is whatever firmar returns for two empty arguments.
        respuesta = gobjDocumento.firmar("", "")
        Return respuesta
    End Function
    Private Function rechazarDocumento(ByVal pstrMotivo As String) As Boolean
        Dim respuesta As Boolean = False
        respuesta = gobjDocumento.rechazar(pstrMotivo)
        Return respuesta
    End Function
    Private Function cancelarDocumentoYFolio() As Boolean
        Dim resp As Boolean
        Dim respuesta As String = ""
        resp = False
        ' Success is judged only by whether the returned string is numeric. For example, "1052"
        ' gives True and an error text gives False.
        respuesta = gobjDocumento.actualizarDocumento(gobjSolicitudMultiple, "X")

        If IsNumeric(respuesta) Then
            resp = True
        End If
        Return resp
    End Function
    Private Sub imprimirDocumento()
        Dim rp As New CrSolicitudUsosMultiples
        Dim ds As DataSet
        Dim xmlk As String
        Dim pdfk As String
        Dim strMotivoRechazo As String = ""
        Dim blnFirmado As Boolean = False

        xmlk = gobjDocumento.codigo & ".xml"
        pdfk = "f" & gobjDocumento.codigo & ".xml"

        Cursor = Cursors.WaitCursor
        Try
            ' Printing goes ahead when the document is Terminado or the user's company id is "1".
            ' Otherwise only a message is shown.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado Or PAR_DatosUsuario.nidempresa = "1" Then
                ds = crearDocumentoParaImpresion(strMotivoRechazo)
                If Not ds Is Nothing Then
                    ' The viewer opens modeless with a letter-size portrait report bound to the
                    ' dataset. A Nothing dataset opens nothing.
                    Dim Fr As New DialogImpresion
                    rp.PrintOptions.PaperSize = CrystalDecisions.[Shared].PaperSize.PaperLetter
                    rp.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.Portrait
                    rp.SetDataSource(ds)
                    Fr.CrystalReportViewer1.ReportSource = rp
                    Fr.Show()
                End If
            Else
                MsgBox("Verifique que el documento no se encuentra Aprobado aun por la Administración Portuaria")
            End If
        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
        Cursor = Cursors.Default
    End Sub
    Public Function consultarIncidencias() As DS_Auxiliar
        'consultamos todas las incidencias que tiene este documento

        Dim ws_incidencias() As WSEDIV2Control.Incidencias = Nothing
        Dim dsIncidencias As New DS_Auxiliar
        Dim i As Integer
        i = 1

        ' With i starting at 1 the loop body runs once. An exception from the service is swallowed
        ' and leaves ws_incidencias as Nothing.
        Do While i <= 1 'veces a repetir

            Try
                ws_incidencias = WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, _
                                                                       gobjDocumento.nidusuario, _
                                                                       gobjDocumento.nid)
                If Not ws_incidencias Is Nothing Then
                    Exit Do 'Terminar el ciclo
                End If
            Catch ex As Exception
                ws_incidencias = Nothing
            End Try
            i = i + 1
        Loop
        ' The table is cleared so only this call's rows are returned. AcceptChanges below leaves
        ' them in the Unchanged state.
        dsIncidencias.INCIDENCIAS.Clear()

        If Not ws_incidencias Is Nothing Then
            ' One row is added per incidence, in the order the service returned them. With no
            ' result the user is told, and the dataset comes back with an empty table.
            For i = 0 To ws_incidencias.Length - 1
                dsIncidencias.INCIDENCIAS.AddINCIDENCIASRow(ws_incidencias(i).FEMISION, ws_incidencias(i).NUSUARIO, ws_incidencias(i).DESCINC, ws_incidencias(i).EMISOR)
            Next
        Else
            MsgBox("No existen incidencias para este documento")
        End If
        dsIncidencias.AcceptChanges()

        Return dsIncidencias
    End Function
#End Region

#Region "Funciones para realizar el word document"

#End Region
End Class
