' Implements a selection form over a catalogue grid: double-clicking a row, or calling
' seleccionaRegistro, copies the values of the columns listed in gcolRetorno into
' gcolValoresDeRetorno and closes the form, so the caller can read the result once the form has
' gone. The toolbar refresh reloads the shared catalogue data set and rebinds bindingCatalogo.
' ObtieneDocumentos instead rebinds bindingCatalogo to dsEdC. It does so after asking the document
' web service for the user's company documents, decrypting each returned field with the given
' variant and filling the EJBDocumentos table. bindingCatalogo, gcolRetorno and the grid are
' shared by all three paths, so the columns named in gcolRetorno must exist in whatever table is
' currently bound.
Option Strict Off
Option Explicit On

Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Takes the values from the row the user double-clicked (the grid's active row) rather than
    ''' from a fixed position. When gcolRetorno is Nothing, nothing is collected and the form stays
    ''' open.
    ''' </summary>
    Private Sub gridCatalogo_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridCatalogo.DoubleClickRow

        ' Walks gcolRetorno from 1 to Count, since the collection is read with one-based indexes.
        Dim liContador As Integer

        If gcolRetorno Is Nothing = False Then
            ' A fresh collection replaces any earlier result, so values from a previous selection
            ' never mix with the new one.
            gcolValoresDeRetorno = New Microsoft.VisualBasic.Collection

            For liContador = 1 To gcolRetorno.Count
                ' Each entry of gcolRetorno is used as a cell key, so the returned values come out
                ' in the same order as the column list. With a list of two columns, the result
                ' holds two strings in that order.
                gcolValoresDeRetorno.Add(gridCatalogo.ActiveRow.Cells(gcolRetorno(liContador)).Value.ToString)
            Next

            ' The form closes only after the values are stored, so a caller that waits for the
            ' close finds a complete result.
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Chooses the record in code instead of by a click, always taking the first row of the grid.
    ''' The grid therefore needs at least one row when gcolRetorno is set.
    ''' </summary>
    Public Sub seleccionaRegistro()
        Dim liContador As Integer
        ' Gives the grid focus before its row is read.
        gridCatalogo.Select()
        If gcolRetorno Is Nothing = False Then
            gcolValoresDeRetorno = New Microsoft.VisualBasic.Collection

            For liContador = 1 To gcolRetorno.Count
                ' Reads Rows(0) instead of ActiveRow, so the result does not depend on which row
                ' the user last touched.
                gcolValoresDeRetorno.Add(gridCatalogo.Rows(0).Cells(gcolRetorno(liContador)).Value.ToString)
            Next

            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' Both data sets are reloaded before the binding source is pointed at the catalogue tables.
    ''' Any exception ends the refresh and shows its message, so the confirmation appears only when
    ''' every step succeeded.
    ''' </summary>
    Private Sub tlbarBtnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnActualizar.Click
        Try
            Call actualizaDataSet("", "", "")
            Call actualizaDataSetDeCatalogos("", "", "")
            bindingCatalogo.DataSource = FPrincipal.DS_CATALOGOS

            ' This catalogue name has no table of its own and is shown from the BUQUESPROGRAMADOS
            ' table; any other name must match a table in DS_CATALOGOS.
            If gstrCatalogo.Equals("BUQUESPROGRAMADOS_ATRACADOS") Then
                bindingCatalogo.DataMember = "BUQUESPROGRAMADOS"
            Else
                bindingCatalogo.DataMember = gstrCatalogo
            End If
            ' Column settings are reapplied because changing DataMember rebuilds the grid's bound
            ' columns.
            Call configurarColumnas()
            MsgBox("Catálogo Actualizado")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without filling gcolValoresDeRetorno, so a caller sees whatever value that field held
    ''' before.
    ''' </summary>
    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks the web service for documents of the type held in ppstrFiltro1 and fills
    ''' dsEdC.EJBDocumentos with them. Every encrypted field is decrypted with pVariantePassword.
    ''' pTipoMovimiento narrows the query only when it is not empty.
    ''' </summary>
    Private Sub ObtieneDocumentos(ByVal pTipoMovimiento As String, ByVal pVariantePassword As String)
        Dim pFiltroA As WSEDIV2ControlEJB.ClsDocumentoConsultaFiltro = New WSEDIV2ControlEJB.ClsDocumentoConsultaFiltro
        Dim pLista() As WSEDIV2ControlEJB.ClsDocumentoConsulta = Nothing
        Dim pListaPermiso() As WSEDIV2ControlEJB.ClsValidaUsuario = Nothing
        Dim i As Integer = 0
        Dim x As Integer

        'declarar variables temporales para guardar datos 
        Dim largo As String
        Dim largomax As String
        Dim Asunto As String
        Dim Buque As String
        Dim Descripcion As String
        Dim Eta As String
        Dim FolioEntradaTxt As String
        Dim Nid_Especifico As String
        Dim Nid_Autoasignado As String
        Dim Nombre_Autoasignado As String
        Dim Nombre_Buque As String
        Dim Folios_Deposito As String
        Dim Contenedores As String
        Dim Articulo As String
        Dim Rfc_Cliente_buq As String
        Dim Nombre_Cliente As String
        Dim Vid As String
        Dim lstrTemporal As String = ""


        Dim cantidadEncontrados As Integer = 0
        Dim pContinuaDatos As Boolean = False
        Dim fechaEta As String = ""

        ' Every filter field starts with a neutral value; the ones that matter are then
        ' overwritten inside the Try.
        pFiltroA.administrador = "0"
        pFiltroA.buque = ""
        pFiltroA.codigo = ""
        pFiltroA.creacionInicio = ""
        pFiltroA.creacionFin = ""
        pFiltroA.empresaEmisora = ""
        pFiltroA.empresaConsulta = ""
        pFiltroA.estado = ""
        pFiltroA.etaFin = ""
        pFiltroA.etaInicio = ""
        pFiltroA.evento = "C"
        pFiltroA.filtroAvanzado = "0"
        pFiltroA.folioEntradaFin = ""
        pFiltroA.folioEntradaInicio = ""
        pFiltroA.nombreBuque = ""
        pFiltroA.tipoDocumento = ""
        pFiltroA.viaje = ""
        pFiltroA.rfcCliente_solicitud = ""
        pFiltroA.foliosDeposito_solicitud = ""
        pFiltroA.contendores_solicitud = ""
        pFiltroA.tipomovimiento = ""

        Try
            ' asigno fecha inicial a n días antes       
            pFiltroA.creacionInicio = Format(Date.Now.AddDays(-180), "yyyy-MM-dd HH:mm:ss")
            ' asigno fecha final a un día después
            pFiltroA.creacionFin = Format(Date.Now.AddDays(1), "yyyy-MM-dd HH:mm:ss")
            pContinuaDatos = True
            pFiltroA.evento = "C"
            ' Both the issuing and the querying company are the logged-in user's company, so only
            ' that company's documents are requested.
            pFiltroA.empresaEmisora = PAR_DatosUsuario.nidempresa
            pFiltroA.empresaConsulta = PAR_DatosUsuario.nidempresa
            ' asigno el tipo del documento a pedir su consulta
            pFiltroA.tipoDocumento = ppstrFiltro1
            'asigno el tipoMov si es que lo hay (para el caso de aduanas cuando hay tipomovimiento)
            If pTipoMovimiento.Equals("") = False Then
                pFiltroA.tipomovimiento = pTipoMovimiento
            End If
            pFiltroA.administrador = "0"
            pFiltroA.filtroAvanzado = "1"

            If pContinuaDatos Then
                ' va a la consulta de datos
                For i = 1 To 1
                    Try
                        pLista = WS_WSEDIV2ControlEJB.ObtieneDocumentos(pFiltroA, PAR_ClsValidaUsuario, "")
                    Catch ex As Exception
                        pLista = Nothing
                        MessageBox.Show(ex.Message)
                    End Try
                    If pLista Is Nothing = False Then Exit For ' se sale ya que no hay error
                Next

                ' The table is cleared before the result is checked, so rows from an earlier load
                ' disappear even when the service returns nothing.
                dsEdC.EJBDocumentos.Clear()


                If pLista Is Nothing = False Then

                    ' ReDim takes an upper bound, so Length - 1 gives one slot per document: five
                    ' documents give ReDim(4), indexes 0 to 4.
                    cantidadEncontrados = pLista.Length - 1
                    ReDim glstDocumentos(cantidadEncontrados)

                    For i = 0 To pLista.Length - 1

                        ' Fields that are Nothing or empty become "" without going through
                        ' DesEncriptado.
                        If pLista(i).asunto Is Nothing OrElse pLista(i).asunto.ToString.Length = 0 Then
                            Asunto = ""
                        Else
                            Asunto = mdlGenerales.DesEncriptado(pLista(i).asunto, pVariantePassword)
                        End If
                        If pLista(i).buque Is Nothing OrElse pLista(i).buque.ToString.Length = 0 Then
                            Buque = ""
                        Else
                            Buque = mdlGenerales.DesEncriptado(pLista(i).buque, pVariantePassword)
                        End If

                        If pLista(i).descripcion Is Nothing OrElse pLista(i).descripcion.ToString.Length = 0 Then
                            Descripcion = ""
                        Else
                            Descripcion = mdlGenerales.DesEncriptado(pLista(i).descripcion, pVariantePassword)
                        End If

                        If pLista(i).eta Is Nothing OrElse pLista(i).eta.ToString.Length = 0 Then
                            Eta = ""
                        Else
                            Eta = mdlGenerales.DesEncriptado(pLista(i).eta, pVariantePassword)
                            fechaEta = ""
                            ' Only the decrypted text is parsed, using the current culture. With
                            ' NoCurrentDateDefault, a time-only value takes the date 1/1/0001
                            ' instead of today. Text that cannot be parsed throws, which ends the
                            ' whole load in the outer Catch.
                            If pLista(i).eta <> "" Then

                                ' fechaEta is a String, so with Option Strict Off the parsed date
                                ' is turned back into text in the current culture's format.
                                fechaEta = CDate(Date.Parse(Eta, System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.NoCurrentDateDefault))

                            End If
                        End If

                        If pLista(i).folio_Entrada Is Nothing OrElse pLista(i).folio_Entrada.ToString.Length = 0 Then
                            FolioEntradaTxt = ""
                        Else
                            FolioEntradaTxt = mdlGenerales.DesEncriptado(pLista(i).folio_Entrada, pVariantePassword)
                        End If

                        If pLista(i).vid Is Nothing OrElse pLista(i).vid.ToString.Length = 0 Then
                            Vid = ""
                        Else
                            Vid = mdlGenerales.DesEncriptado(pLista(i).vid, pVariantePassword)
                        End If

                        If pLista(i).nid_Especifico Is Nothing OrElse pLista(i).nid_Especifico.ToString.Length = 0 Then
                            Nid_Especifico = ""
                        Else
                            Nid_Especifico = mdlGenerales.DesEncriptado(pLista(i).nid_Especifico, pVariantePassword)
                        End If

                        If pLista(i).nid_Autoasignado Is Nothing OrElse pLista(i).nid_Autoasignado.ToString.Length = 0 Then
                            Nid_Autoasignado = ""
                        Else
                            Nid_Autoasignado = mdlGenerales.DesEncriptado(pLista(i).nid_Autoasignado, pVariantePassword)
                        End If


                        If pLista(i).nombre_Autoasignado Is Nothing OrElse pLista(i).nombre_Autoasignado.ToString.Length = 0 Then
                            Nombre_Autoasignado = ""
                        Else
                            Nombre_Autoasignado = mdlGenerales.DesEncriptado(pLista(i).nombre_Autoasignado, pVariantePassword)
                        End If

                        If pLista(i).nombre_Buque Is Nothing OrElse pLista(i).nombre_Buque.ToString.Length = 0 Then
                            Nombre_Buque = ""
                        Else
                            Nombre_Buque = mdlGenerales.DesEncriptado(pLista(i).nombre_Buque, pVariantePassword)
                        End If

                        ' From here on only Nothing is tested, so an empty string is still passed
                        ' to DesEncriptado.
                        If pLista(i).folios_Deposito Is Nothing Then
                            Folios_Deposito = ""
                        Else
                            Folios_Deposito = mdlGenerales.DesEncriptado(pLista(i).folios_Deposito, pVariantePassword)
                        End If

                        If pLista(i).contenedores Is Nothing Then
                            Contenedores = ""
                        Else
                            Contenedores = mdlGenerales.DesEncriptado(pLista(i).contenedores, pVariantePassword)
                        End If

                        If pLista(i).articulo Is Nothing Then
                            Articulo = ""
                        Else
                            Articulo = mdlGenerales.DesEncriptado(pLista(i).articulo, pVariantePassword)
                        End If

                        If pLista(i).rfc_Cliente Is Nothing Then
                            Rfc_Cliente_buq = ""
                        Else
                            Rfc_Cliente_buq = mdlGenerales.DesEncriptado(pLista(i).rfc_Cliente, pVariantePassword)
                        End If

                        If pLista(i).nombre_Cliente Is Nothing Then
                            Nombre_Cliente = ""
                        Else
                            Nombre_Cliente = mdlGenerales.DesEncriptado(pLista(i).nombre_Cliente, pVariantePassword)
                        End If

                        If pLista(i).folio_Entrada Is Nothing Then
                            If Len(pLista(i).folio_Entrada) = 0 Then
                                FolioEntradaTxt = ""
                            Else
                                FolioEntradaTxt = mdlGenerales.DesEncriptado(pLista(i).nombre_Cliente, pVariantePassword)
                            End If
                        End If


                        ' The arguments follow the column order of EJBDocumentos. The state column
                        ' combines three decrypted values into "<state> por <company> Rol <role>".
                        ' usuario and password are stored as received, without decryption.
                        dsEdC.EJBDocumentos.AddEJBDocumentosRow(mdlGenerales.DesEncriptado(pLista(i).secuencia, pVariantePassword), Buque, Nombre_Buque, fechaEta, Vid, FolioEntradaTxt, Asunto,
                                                                mdlGenerales.DesEncriptado(pLista(i).codigo, pVariantePassword), Descripcion, mdlGenerales.DesEncriptado(pLista(i).fecha_Creacion, pVariantePassword),
                                                                mdlGenerales.DesEncriptado(pLista(i).nid, pVariantePassword), mdlGenerales.DesEncriptado(pLista(i).nidempresa, pVariantePassword),
                                                                mdlGenerales.DesEncriptado(pLista(i).nidusuario, pVariantePassword), mdlGenerales.DesEncriptado(pLista(i).tipodocumento, pVariantePassword),
                                                                mdlGenerales.DesEncriptado(pLista(i).nombre_Tipo_Documento, pVariantePassword), mdlGenerales.DesEncriptado(pLista(i).nombre_Empresa, pVariantePassword),
                                                                mdlGenerales.DesEncriptado(pLista(i).nombre_Usuario, pVariantePassword), pLista(i).usuario, pLista(i).password,
                                                                mdlGenerales.DesEncriptado(pLista(i).nid_Estado_Proceso, pVariantePassword), mdlGenerales.DesEncriptado(pLista(i).nombre_Estado_Doc, pVariantePassword) _
                                                                & " por " & mdlGenerales.DesEncriptado(pLista(i).nombre_Empresa_Estado, pVariantePassword) _
                                                                & " Rol " & mdlGenerales.DesEncriptado(pLista(i).nombre_Rolflujo, pVariantePassword), mdlGenerales.DesEncriptado(pLista(i).nid_Empresa_Flujo, pVariantePassword),
                                                                mdlGenerales.DesEncriptado(pLista(i).nombre_Empresa_Estado, pVariantePassword), Nid_Autoasignado,
                                                                Nombre_Autoasignado, mdlGenerales.DesEncriptado(pLista(i).nid_Rolflujo, pVariantePassword), mdlGenerales.DesEncriptado(pLista(i).nombre_Rolflujo, pVariantePassword), Nid_Especifico, mdlGenerales.DesEncriptado(pLista(i).aduanaTipoMovimiento, pVariantePassword))

                    Next

                    ' para que ya no este en modo add
                    dsEdC.EJBDocumentos.AcceptChanges()

                    ' With no document type in the filter, the sized array is discarded and
                    ' glstDocumentos becomes Nothing.
                    If pFiltroA.tipoDocumento = "" Then
                        glstDocumentos = Nothing
                    End If

                End If

                ' Accepting changes on the whole data set marks every loaded row as unchanged
                ' before the grid shows it.
                dsEdC.AcceptChanges()
                ' The binding source moves from the catalogue data set to dsEdC; DataMember is not
                ' set here.
                bindingCatalogo.DataSource = dsEdC
            Else
                MessageBox.Show("Debe colocar los filtros, verifique!")
            End If
        Catch ex As Exception
            ' Any failure after the filter is built, including a date that fails to parse or a
            ' DesEncriptado error, ends up here. Rows already added stay in the table, but the
            ' binding is not switched to dsEdC.
            MessageBox.Show("Error al momento de colocar los filtros, verifique!")
        End Try
    End Sub

End Class
