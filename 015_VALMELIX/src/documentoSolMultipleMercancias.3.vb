' Sets up and runs a Windows form where the user builds the list of goods for a multiple request,
' in one of five modes picked by the shared string gstrTipoDeCarga: containers, vehicles, general
' cargo, cargo by folio, or warehouse movements. configuraForma must run first, because it binds
' the grid to the matching table of DS_AuxDoctoSolicitudMultiple and shows only that mode's input
' panel. Each agregar routine first calls validaDatos, then adds one row to the bound table and
' clears its inputs. Each also sets the shared flag gblSeModificoColeccion. Closing goes through
' validarSalida and Salir, which hands the dataset back through the shared gdsInformacion.
Partial Public Class documentoSolMultipleMercancias
    Inherits System.Windows.Forms.Form

#Region "Propiedades"
#End Region

#Region "Atributos"
#End Region

#Region "Controles"
#End Region

#Region "Manejo de la forma"
    ''' <summary>
    ''' Each panel, help label and the patente fields start hidden so that only the branch for the
    ''' current mode turns its own controls back on. If gstrTipoDeCarga matches no branch, every
    ''' panel stays hidden and the grid's data source is left as it was.
    ''' </summary>
    Private Sub configuraForma()
        Height = 519
        Width = 420
        lblAyudaLayoutC.Visible = False
        lblAyudaLayoutV.Visible = False

        grpCuerpoContenedor.Visible = False
        grpCuerpoVehiculos.Visible = False
        grpCuerpoCarga.Visible = False
        grpCuerpoMovimientosAlmacen.Visible = False

        lblPatente.Visible = False
        txtPatente.Visible = False

        If gstrTipoDeCarga = "Contenedor" Then
            gridMercancias.DataSource = SOLMULTIPLECONTENEDORBindingSource
            ' Every mode moves its panel to the same point, (0, 46), so whichever panel is visible
            ' fills the same spot under the toolbar.
            grpCuerpoContenedor.Location = New Point(0, 46)
            grpCuerpoContenedor.Visible = True
            lblAyudaLayoutC.Visible = True
            Me.Text = "Contenedores de la Solicitud"
        ElseIf gstrTipoDeCarga = "Vehiculo" Then
            gridMercancias.DataSource = SOLMULTIPLEVEHICULOBindingSource
            grpCuerpoVehiculos.Location = New Point(0, 46)
            grpCuerpoVehiculos.Visible = True
            lblAyudaLayoutV.Visible = True
            Me.Text = "Vehiculos de la Solicitud"


            If Not gobjDocumento Is Nothing Then
                ' Both conditions must hold: the user's company id must equal "1" and the document
                ' state must convert to 2. Otherwise the file tab keeps its normal upload layout.
                If PAR_DatosUsuario.nidempresa = "1" And CInt(gobjDocumento.estadodoc) = 2 Then
                    'En caso de ser LORVOTIX descarga burós hay un flujo especial
                    utabFiles.Tab.Text = "Descargar archivo"
                    ' In this flow the file path box and the browse button are hidden, and the
                    ' load button is relabelled, so the same tab is used to download data instead
                    ' of loading a file.
                    lblEtiquetaDeArchivo.Text = "Presione el botón 'Descargar' para bajar los datos a excel"
                    txtArchivo.Visible = False
                    btnLocalizarArchivo.Visible = False
                    btnCargarInformacion.Text = "Descargar"
                End If
            End If
        ElseIf gstrTipoDeCarga = "Carga" Then
            gridMercancias.DataSource = SOLMULTIPLECARGABindingSource
            grpCuerpoCarga.Location = New Point(0, 46)
            grpCuerpoCarga.Visible = True

            ' General cargo has no file tab, and it clears the folio so an earlier value cannot
            ' pass into a row.
            utabFiles.Tab.Visible = False

            txtFolioDeposito.Visible = False
            lblFolioDeposito.Visible = False
            btnBuscarFolio.Visible = False
            txtFolioDeposito.Text = ""

            Me.Text = "Carga General de la Solicitud"
        ElseIf gstrTipoDeCarga = "Almacen" Then
            gridMercancias.DataSource = SOLMULTIPLEALMACENBindingSource
            grpCuerpoMovimientosAlmacen.Location = New Point(0, 46)
            grpCuerpoMovimientosAlmacen.Visible = True

            ' These column lookups assume the grid's band has already been built from
            ' SOLMULTIPLEALMACENBindingSource, so they must stay after the DataSource assignment
            ' above.
            gridMercancias.DisplayLayout.Bands(0).Columns("Tipo_Mov").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Cve_Concepto").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Numero_Mov").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Cantidad").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Peso").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Almacen").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Area").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Muelle").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Maniobrista").Hidden = True
            gridMercancias.DisplayLayout.Bands(0).Columns("Procesado").Hidden = True

            utabFiles.Tab.Visible = False
            Me.Text = "Movimientos de entrada de la Solicitud"
        ElseIf gstrTipoDeCarga = "CargaPorFolio" Then
            ' Shares the general-cargo table and panel with "Carga". The difference is that the
            ' folio search controls and the patente field are shown here.
            gridMercancias.DataSource = SOLMULTIPLECARGABindingSource
            grpCuerpoCarga.Location = New Point(0, 46)
            grpCuerpoCarga.Visible = True

            utabFiles.Tab.Visible = False

            txtFolioDeposito.Visible = True
            lblFolioDeposito.Visible = True
            btnBuscarFolio.Visible = True


            lblPatente.Visible = True
            txtPatente.Visible = True
            ' The folio starts at "0" rather than empty. The folio check in validaDatos only
            ' rejects an empty text, so this default passes it.
            txtFolioDeposito.Text = "0"

            Me.Text = "Carga General Por Folio de Articulo 23/34"
        End If

        ' Delete can only be used when rows are already bound. For example, reopening the form
        ' with two saved containers enables it at once.
        btnEliminar.Enabled = False
        If gridMercancias.Rows.Count > 0 Then
            btnEliminar.Enabled = True
        End If

    End Sub

#End Region

    Private Sub Salir()
        ' The dataset is published to the shared variable before the form closes, so the caller
        ' can read the rows the user entered.
        gdsInformacion = Me.DS_AuxDoctoSolicitudMultiple
        Me.Close()
    End Sub

#Region "Control de salida x el usuario"
    ''' <summary>
    ''' Asks for confirmation only when the grid is empty. With one or more rows it returns True and
    ''' closing goes ahead without a prompt.
    ''' </summary>
    Private Function validarSalida() As Object
        Dim blnContinuarCerrando As Boolean = True
        If gridMercancias.Rows.Count = 0 Then
            ' The flag is set as soon as the empty-grid prompt is reached, whether the user then
            ' answers Yes or No.
            gblnYaValidoSalida = True
            If MsgBox("No se encuentran registros en " & Me.Text & " ¿ Desea Salir sin describir la Carga?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.No Then
                blnContinuarCerrando = False
            End If

        End If

        validarSalida = blnContinuarCerrando
    End Function

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Dim blnContinuarCerrando As Boolean
        blnContinuarCerrando = validarSalida()
        If blnContinuarCerrando Then
            Salir()
        End If
    End Sub
#End Region

#Region "Validaciones"
    ''' <summary>
    ''' Checks the fields of the current mode in a fixed order and stops at the first one that
    ''' fails. The name of that field is returned through pstrCampos for the caller's message, and
    ''' an error icon is placed on that control. A mode with no matching branch returns True.
    ''' </summary>
    Private Function validaDatos(ByRef pstrCampos As String) As Boolean
        validaDatos = True
        ' Clears the error markers from the previous attempt, so only the field that fails now is
        ' flagged.
        limpiarMensajeroDeError()
        If gstrTipoDeCarga = "Contenedor" Then
            If txtNumCont.Text.Length = 0 Then
                pstrCampos = "Marcas y Numeros de Contenedor"
                Me.errorProviderCarga.SetError(txtNumCont, "Debe especificar Números de Contenedor")
                validaDatos = False
            ElseIf cmbTipoM3.Value = "" Then
                pstrCampos = "Tipo de Contenedor"
                Me.errorProviderCarga.SetError(cmbTipoM3, "Debe especificar Tipo de Contenedor")
                validaDatos = False
            ElseIf cmbTrafico.Value = "" Then
                pstrCampos = "Tipo de Trafico"
                Me.errorProviderCarga.SetError(cmbTrafico, "Debe especificar Trafico de Contenedor")
                validaDatos = False
            ElseIf txtCapacidad.Value = "" Then
                pstrCampos = "Capacidad"
                Me.errorProviderCarga.SetError(txtCapacidad, "Debe especificar Capacidad de Contenedor")
                validaDatos = False
            ElseIf txtPesoCont.Value = 0 Then
                pstrCampos = "Peso"
                Me.errorProviderCarga.SetError(txtPesoCont, "Debe especificar Peso de Contenedor")
                validaDatos = False
            End If
        ElseIf gstrTipoDeCarga = "Vehiculo" Then
            If txtVin.Text = "" Then
                pstrCampos = "Vin de Automovil"
                Me.errorProviderCarga.SetError(txtVin, "Debe especificar Número de Vin")
                validaDatos = False
            ElseIf txtPeso.Value = 0 Then
                pstrCampos = "Peso de Automovil"
                Me.errorProviderCarga.SetError(txtPeso, "Debe especificar Peso de Automovil")
                validaDatos = False
            ElseIf txtMarca.Text = "" Then
                pstrCampos = "Marca de Automovil"
                Me.errorProviderCarga.SetError(txtMarca, "Debe especificar Marca de Automovil")
                validaDatos = False
            ElseIf txtModelo.Text = "" Then
                pstrCampos = "Modelo de Automovil"
                Me.errorProviderCarga.SetError(txtModelo, "Debe especificar Modelo de Automovil")
                validaDatos = False
            End If
        ElseIf gstrTipoDeCarga = "Carga" Or gstrTipoDeCarga = "CargaPorFolio" Then
            If cmbEmbalaje.Value = "" Then
                pstrCampos = "Tipo de Carga"
                Me.errorProviderCarga.SetError(cmbEmbalaje, "Debe especificar Tipo de Carga")
                validaDatos = False

            ElseIf txtDescripcionDeLaMercancia.Text.Length = 0 Then
                pstrCampos = "Descripcion de la Carga"
                Me.errorProviderCarga.SetError(txtDescripcionDeLaMercancia, "Debe especificar Descripcion de la Carga")
                validaDatos = False

            ElseIf txtCS_Marca.Text.Length = 0 Then
                pstrCampos = "Marcas y Numeros"
                Me.errorProviderCarga.SetError(txtCS_Marca, "Debe especificar Marcas y Números")
                validaDatos = False

            ElseIf cmbCS_Imo.Value Is Nothing Then
                pstrCampos = "Tipo de IMO, 0 No Peligroso"
                Me.errorProviderCarga.SetError(cmbCS_Imo, "Debe especificar IMO de la Carga")
                validaDatos = False

            ElseIf cmbCS_Voluminoso.Value Is Nothing Then
                pstrCampos = "Voluminosidad"
                Me.errorProviderCarga.SetError(cmbCS_Voluminoso, "Debe especificar si es voluminoso o no")
                validaDatos = False

            ElseIf Not IsNumeric(txtCS_Un.Text) Then
                pstrCampos = "El campo UN debe ser númerico"
                Me.errorProviderCarga.SetError(txtCS_Un, "Debe especificar UN")
                validaDatos = False

            ElseIf txtCS_Cantidad.Value = 0 Then
                pstrCampos = "Cantidad la Carga"
                Me.errorProviderCarga.SetError(txtCS_Cantidad, "Debe especificar Cantidad")
                validaDatos = False

            ElseIf txtCS_Peso.Value = 0 Then
                pstrCampos = "Peso de la Carga"
                Me.errorProviderCarga.SetError(txtCS_Peso, "Debe especificar Peso")
                validaDatos = False
            ElseIf gstrTipoDeCarga = "CargaPorFolio" Then
                If Not txtFolioDeposito.Text <> "" Then
                    pstrCampos = "Folio deposito"
                    Me.errorProviderCarga.SetError(txtFolioDeposito, "Debe especificar un Folio de Deposito LORVOTIX")
                    validaDatos = False

                End If
            End If
        ElseIf gstrTipoDeCarga = "Almacen" Then
            If txtAlmacen.Text.Length = 0 Then
                pstrCampos = "Almacen"
                Me.errorProviderCarga.SetError(txtAlmacen, "Debe especificar Almacen")
                validaDatos = False
            ElseIf txtArea.Text.Length = 0 Then
                pstrCampos = "Area"
                Me.errorProviderCarga.SetError(txtArea, "Debe especificar Area")
                validaDatos = False
            ElseIf txtManiobrista.Text.Length = 0 Then
                pstrCampos = "Maniobrista"
                Me.errorProviderCarga.SetError(txtManiobrista, "Debe especificar Maniobrista")
                validaDatos = False
            End If
        End If

    End Function
#End Region

    ''' <summary>
    ''' Only one warehouse description is allowed per request. Once the grid holds any row, the add
    ''' is rejected before any row is built.
    ''' </summary>
    Private Sub agregarAlmacen()

        Dim i As Integer = 0
        Dim blnExiste As Boolean = False
        Dim strCampos As String = ""

        If validaDatos(strCampos) Then
            If gridMercancias.Rows.Count > 0 Then
                MsgBox("Ya existe descripcion de almacen, verifique !")
                Exit Sub
            End If

            If Not blnExiste Then
                'agregamos descripcion del almacen
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AddSOLMULTIPLEALMACENRow("", "", "E", "E" & IIf(gstrTipoManiobra = "I", "2", "1"), "0", "0", "0", IIf(txtAlmacen.Text = "", "0", txtAlmacen.Text), txtArea.Text, IIf(txtMuelle.Text = "", "0", txtMuelle.Text), IIf(txtManiobrista.Text = "", "0", txtManiobrista.Text), lblNombreAlmacen.Text, lblNombreArea.Text, lblNombreMuelle.Text, lblNombreManiobrista.Text, "N")
                ' AcceptChanges commits the new row at once, so the table shows it as unchanged
                ' rather than as a pending addition.
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()

                'Limpiamos
                txtAlmacen.Text = "" : txtArea.Text = "" : txtManiobrista.Text = "" : txtMuelle.Text = ""
                ' Quantity and weight are reset even though they are not passed into the row
                ' above.
                txtCantidadAlm.Value = "0"
                txtPesoAlm.Value = "0"
                gblSeModificoColeccion = True
            End If
        Else
            MsgBox("Verifique" & vbNewLine & strCampos)
        End If
    End Sub

    Private Sub agregarContenedor()
        Dim i As Integer = 0
        Dim blnExiste As Boolean = False
        Dim strCampos As String = ""

        If validaDatos(strCampos) Then
            'Verificamos existencia de conenedor
            For i = 0 To gridMercancias.Rows.Count - 1
                If gridMercancias.Rows(i).Cells("num_cont").Value.ToString = txtNumCont.Text Then
                    blnExiste = True
                    Exit For
                End If
            Next

            If Not blnExiste Then
                'agregamos contenedor
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AddSOLMULTIPLECONTENEDORRow("", "", txtNumCont.Text, cmbTrafico.Value, txtSello.Text, txtTara.Value, txtCapacidad.Text, IIf(cmbEstado.Value = "", "V", cmbEstado.Value), cmbTipoM3.Value, txtPesoCont.Value)
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
                'Limpiamos
                txtNumCont.Text = "" : txtSello.Text = "" : txtCapacidad.Text = ""
                txtTara.Value = "0"
                txtPesoCont.Value = "0"
                gblSeModificoColeccion = True
                ' The type and traffic combos are cleared last, so validaDatos will reject the
                ' next container until the user picks them again.
                cmbTipoM3.Value = "" : cmbTrafico.Value = ""
            Else
                MsgBox("Ya existe descripcion de marcas de contenedor, verifique !")
            End If
        Else
            MsgBox("Verifique" & vbNewLine & strCampos)
        End If
    End Sub

    Private Sub agregarVehiculo()
        Dim i As Integer = 0
        Dim blnExiste As Boolean = False
        Dim strCampos As String = ""

        If validaDatos(strCampos) Then
            'Verificamos existencia de vehículo
            For i = 0 To gridMercancias.Rows.Count - 1
                If gridMercancias.Rows(i).Cells("vin").Value.ToString = txtVin.Text Then
                    blnExiste = True
                    Exit For
                End If
            Next

            ' When the VIN is already listed, nothing is added and the inputs keep their values.
            ' Unlike the container case, no message is shown.
            If Not blnExiste Then
                'agregamos vehículo
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AddSOLMULTIPLEVEHICULORow("", "", txtVin.Text, txtMarca.Text, txtModelo.Text, txtPeso.Value)
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
                'Limpiamos
                txtVin.Text = "" : txtMarca.Text = "" : txtModelo.Text = ""
                ' The weight is reset to zero, which validaDatos rejects, so a new weight must be
                ' entered before the next vehicle can be added.
                txtPeso.Value = "0"
                gblSeModificoColeccion = True
            End If
        Else
            MsgBox("Verifique" & vbNewLine & strCampos)
        End If
    End Sub

End Class
