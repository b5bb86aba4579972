''' <summary>
''' Lets the user link each merchandise item of a document to one or more clients to bill, and hands
''' the links back in a dataset. Init fills the header fields and loads pipe-delimited entries into
''' MCIA_CLIENTE, which holds every item, and into MCIA_CLIENTE_SEL, which holds the existing links.
''' The right and left buttons add or remove links in MCIA_CLIENTE_SEL. Both toolbar buttons go
''' through Salir, which merges the linked clients into clientes.xml beside the executable, exposes
''' DS_Auxiliar through gdsValorDeRetorno and then closes the form.
''' </summary>
Public Class pagoRelacionCliente
    ''' <summary>
    ''' Replaced in Init; if the caller passes Nothing, mostrarDatos keeps the "Nuevo" and "En
    ''' Elaboración" defaults.
    ''' </summary>
    Private gobjDocumento As clDocumento = New clDocumento
    ''' <summary>
    ''' Callers read this after the form closes; Salir assigns DS_Auxiliar to it again just before
    ''' closing.
    ''' </summary>
    Public gdsValorDeRetorno As DataSet = DS_Auxiliar

    Public Sub Init(ByVal pObjDocumento As clDocumento, ByVal pcolMercancia As Collection)
        Call limpiarControles(Me)
        gobjDocumento = pObjDocumento
        Call mostrarDatos(pcolMercancia)

    End Sub

    Private Sub mostrarDatos(ByVal pcolMercancia As Collection)
        ' Defaults for a new document, overwritten below when a document was supplied.
        dtpFechaDeCreacion.Value = Now()
        txtEmisor.Text = PAR_DatosUsuario.NUsuario
        txtEstado.Text = "Nuevo"

        txtCodigo.Text = "En Elaboración"

        'si hay instruccion, actualizar la interface
        If Not gobjDocumento Is Nothing Then
            txtCodigo.Text = gobjDocumento.codigo
            dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
            txtEmisor.Text = gobjDocumento.nombre_usuario
            txtEstado.Text = gobjDocumento.nombre_estadodoc
        End If

        ' Both tables are emptied and committed so that each Init starts with no rows and no
        ' pending changes from an earlier use of the form.
        DS_Auxiliar.MCIA_CLIENTE.Clear()
        DS_Auxiliar.MCIA_CLIENTE.AcceptChanges()
        DS_Auxiliar.MCIA_CLIENTE_SEL.Clear()
        DS_Auxiliar.MCIA_CLIENTE_SEL.AcceptChanges()

        Dim arrAuxilar() As String

        Dim i As Integer
        ' Collection indexes start at 1. Each entry must have at least four fields, and five when
        ' the fourth is non-empty. For example, "7|CARGA|31||" only adds an item, while
        ' "7|CARGA|31|Name|RFC1" also adds an existing link.
        For i = 1 To pcolMercancia.Count
            arrAuxilar = pcolMercancia.Item(i).ToString.Split("|"c)

            Call DS_Auxiliar.MCIA_CLIENTE.AddMCIA_CLIENTERow(arrAuxilar(0), arrAuxilar(1), arrAuxilar(2))

            If arrAuxilar(3) <> "" Then
                Call DS_Auxiliar.MCIA_CLIENTE_SEL.AddMCIA_CLIENTE_SELRow(arrAuxilar(0), arrAuxilar(1), arrAuxilar(2), arrAuxilar(3), arrAuxilar(4))
            End If

        Next
        DS_Auxiliar.MCIA_CLIENTE.AcceptChanges()
        DS_Auxiliar.MCIA_CLIENTE_SEL.AcceptChanges()

    End Sub

    Private Sub habilitaBotones(ByVal penEstadoDeDocto As enumEstadoDeDocumento)
        tlbarBtnGrabar.Enabled = False
        tlbarBtnGrabar.Visible = False
        tlbarBtnCerrar.Enabled = True

        ' The save button stays hidden and disabled unless the state is one of these four values;
        ' closing is always allowed.
        If penEstadoDeDocto = enumEstadoDeDocumento.Aprobado Or _
        penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Or _
        penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or _
        penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Then
            tlbarBtnGrabar.Enabled = True
            tlbarBtnGrabar.Visible = True

        End If
    End Sub

    Private Sub Salir()

        Call guardarClienteLocal()

        gdsValorDeRetorno = DS_Auxiliar

        Me.Close()
    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        Salir()
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Salir()
    End Sub

    Private Sub btnBuscarCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscarCliente.Click
        Dim colResultadoBusqueda As New Collection
        ' The first element of the search result is taken as the RFC and the second as the name.
        ' On Nothing or an empty result, the fields keep their values.
        colResultadoBusqueda = busquedaEnCatalogo("CLIENTES", "DS", "", "", "CLIENTES", "", "", Nothing, True, Nothing)

        If Not colResultadoBusqueda Is Nothing Then
            If colResultadoBusqueda.Count > 0 Then
                txtRfcCliente.Text = CStr(colResultadoBusqueda(1))
                txtNombreCliente.Text = CStr(colResultadoBusqueda(2))
            End If
        End If
    End Sub

    Private Sub btnOperDerecha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOperDerecha.Click

        Dim i As Integer = 0
        Dim encontrado As Boolean = False
        Try
            ' A client must have been chosen with btnBuscarCliente first; otherwise the click does
            ' nothing.
            If txtNombreCliente.Text <> "" And txtRfcCliente.Text <> "" Then

                Dim arrAuxiliar(2) As String
                Dim arrAuxiliar1(4) As String

                ' If no grid row is active, the exception lands in the Catch and its message is
                ' shown.
                arrAuxiliar(0) = gridMercancia.ActiveRow.Cells("vid").Value.ToString
                arrAuxiliar(1) = gridMercancia.ActiveRow.Cells("tipo_maniobra").Value.ToString
                arrAuxiliar(2) = gridMercancia.ActiveRow.Cells("id_mcia").Value.ToString

                For i = 0 To DS_Auxiliar.MCIA_CLIENTE_SEL.Count - 1
                    arrAuxiliar1(0) = DS_Auxiliar.MCIA_CLIENTE_SEL.Rows(i).Item("vid").ToString
                    arrAuxiliar1(1) = DS_Auxiliar.MCIA_CLIENTE_SEL.Rows(i).Item("tipo_maniobra").ToString
                    arrAuxiliar1(2) = DS_Auxiliar.MCIA_CLIENTE_SEL.Rows(i).Item("id_mcia").ToString
                    arrAuxiliar1(3) = DS_Auxiliar.MCIA_CLIENTE_SEL.Rows(i).Item("cliente_facturar").ToString
                    arrAuxiliar1(4) = DS_Auxiliar.MCIA_CLIENTE_SEL.Rows(i).Item("rfc_cliente").ToString

                    ' A link counts as a duplicate only with the same vid, tipo_maniobra, id_mcia
                    ' and RFC. Item 7/CARGA/31 can be linked to RFC A and then RFC B, giving two
                    ' rows, but a second link to RFC A is skipped.
                    If arrAuxiliar(0) = arrAuxiliar1(0) And arrAuxiliar(1) = arrAuxiliar1(1) And arrAuxiliar(2) = arrAuxiliar1(2) And arrAuxiliar1(4) = txtRfcCliente.Text Then
                        encontrado = True
                        Exit For
                    End If
                Next

                If encontrado = False Then
                    Call DS_Auxiliar.MCIA_CLIENTE_SEL.AddMCIA_CLIENTE_SELRow(arrAuxiliar(0), arrAuxiliar(1), arrAuxiliar(2), txtNombreCliente.Text, txtRfcCliente.Text)

                    Call DS_Auxiliar.MCIA_CLIENTE_SEL.AcceptChanges()
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub btnOperIzquierda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOperIzquierda.Click
        If gridMercanciaCliente.Rows.Count > 0 Then

            If Not gridMercanciaCliente.ActiveRow Is Nothing Then

                ' Deletes without a confirmation prompt.
                gridMercanciaCliente.ActiveRow.Delete(False)

                ' Committing makes the deletion final, so later loops over MCIA_CLIENTE_SEL rows,
                ' such as the one in guardarClienteLocal, don't meet rows in the Deleted state.
                DS_Auxiliar.MCIA_CLIENTE_SEL.AcceptChanges()

            End If

        End If
    End Sub

    Private Sub guardarClienteLocal()
        'almacena en el archivo clientes.xml los datos de cliente facturado
        'y visiblemente siempre estara dicho archivo en el sistema
        ' en la carpeta de inicio de la aplicacion
        'este sera usado como comparacion de cliente y rfc para que no se escriban 
        'los datos en el xml y entonces los datos sean relacionados
        Dim encontrado As Boolean = False
        Dim dsClientes As DS_ClientesLocales
        Dim i As Integer = 0
        Dim j As Integer = 0

        dsClientes = New DS_ClientesLocales

        Dim rowCliente As DataRow
        Dim Cliente As String
        Dim Rfc As String = ""
        Cliente = ""
        rowCliente = Nothing

        Try
            ' If clientes.xml is missing, it is created below. If it cannot be read or written, the
            ' error is shown and no client is saved, but Salir still returns the links.
            If System.IO.File.Exists(Application.StartupPath & "\clientes.xml") Then
                ' IgnoreSchema loads the file's data into the typed schema of DS_ClientesLocales
                ' and ignores any inline schema.
                dsClientes.ReadXml(Application.StartupPath & "\clientes.xml", XmlReadMode.IgnoreSchema)
            End If
            For j = 0 To Me.DS_Auxiliar.MCIA_CLIENTE_SEL.Count - 1

                Rfc = DS_Auxiliar.MCIA_CLIENTE_SEL.Rows(j).Item("rfc_cliente").ToString
                Cliente = DS_Auxiliar.MCIA_CLIENTE_SEL.Rows(j).Item("cliente_facturar").ToString
                'la busqueda de encuentra llave primaria no hace recorrido
                'de tablas, de esta manera haces que sea más rapido
                'usalo cuando hagas busquedas por llave principal(primary key)
                rowCliente = dsClientes.Tables("CLIENTES").Rows.Find(Rfc)

                ' Rows added in this loop are found by later Find calls, so an RFC that appears in
                ' several links is stored only once.
                If rowCliente Is Nothing Then
                    dsClientes.CLIENTES.AddCLIENTESRow(Rfc, Cliente, "", "", "", "", "")
                End If

            Next
            dsClientes.CLIENTES.AcceptChanges()
            ' Because changes were accepted just before, the DiffGram holds only current rows and
            ' no before-images.
            dsClientes.WriteXml(Application.StartupPath & "\clientes.xml", XmlWriteMode.DiffGram)

            dsClientes = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
