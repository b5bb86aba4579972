' Handles the maneuver-type change, detects unsaved edits, decides whether a request may be
' rectified, fills driver and customs-employee fields from catalog lookups, and keeps local XML
' copies of clients, customs employees and drivers. validarTipoDeTrafico and huboCambios share
' state: once the former sets gblnSeRevisoTipoManiobra, the latter reports a change. The lookup
' handlers read collection items in the same order as the columns the matching save methods write.
' Each save method reads or creates its file under Application.StartupPath, inserts or updates one
' row by key, then rewrites the whole file.
Imports VALMELIX.mdlGenerales.enumEstadoDeDocumento

Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reacts to a maneuver-type change according to the document state. New documents are cleared
    ''' and reconfigured on every change. A document pending approval is cleared only on the first
    ''' change that differs from the stored Tipo_Maniobra. After that, later changes only
    ''' reconfigure the form options and keep the entered contents. Any other state does nothing.
    ''' </summary>
    Private Sub validarTipoDeTrafico()

        Dim blnTipoParaBorrar As String = CStr(cmbTipoDeManiobra.Value)

        ' Or evaluates both comparisons, and either of the two new-document states leads to the
        ' same clear-and-reconfigure path.
        If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then

            borrarContenidosPorCambioDeManiobra(True)
            configuraOpcionesDeForma(CStr(cmbTipoDeManiobra.Value), CInt(txtTipoDeArticulo.Value), "", "")

        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Then

            If Not gblnSeRevisoTipoManiobra Then

                ' Picking the type already stored leaves the contents and the flag untouched, so a
                ' later real change still clears once.
                If gobjSolicitudMultiple.Tipo_Maniobra <> cmbTipoDeManiobra.Value Then

                    borrarContenidosPorCambioDeManiobra(True)
                    configuraOpcionesDeForma(CStr(cmbTipoDeManiobra.Value), CInt(txtTipoDeArticulo.Value), "", "")
                    gblnSeRevisoTipoManiobra = True
                End If
            Else
                configuraOpcionesDeForma(CStr(cmbTipoDeManiobra.Value), CInt(txtTipoDeArticulo.Value), "", "")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns True when any modification flag is set or any form field differs from the loaded
    ''' gobjSolicitudMultiple, whose members are read directly, so it must be loaded first.
    ''' </summary>
    Private Function huboCambios() As Boolean

        Dim res As Boolean

        res = False

        ' gblnSeRevisoTipoManiobra is set by validarTipoDeTrafico. A pending document whose
        ' maneuver type was changed therefore counts as changed even if the user later picks the
        ' stored type again.
        If gblnSeModificoCarga Or gblnSeModificoContenedores Or gblnSeModificoVehiculos Or gblnSeRevisoTipoArticulo Or gblnSeRevisoTipoManiobra Then
            res = True

        ElseIf cmbRecintoDestino.Value <> gobjSolicitudMultiple.IdRecinto_Hasta Or _
               cmbRecintoOrigen.Value <> gobjSolicitudMultiple.IdRecinto_Desde Or _
               cmbRegimen.Value <> gobjSolicitudMultiple.Regimen Or _
               txtTipoDeArticulo.Value <> gobjSolicitudMultiple.Articulo.ToString() Or _
               dtpFechaEstimadaArribo.Value <> gobjSolicitudMultiple.FEta Or _
               dtpFechaFolio.Value <> gobjSolicitudMultiple.Fecha_Entrada Or _
               dtpFechaSolicitud.Value <> gobjSolicitudMultiple.Fecha_Solicitud Or _
               cmbTipoDeManiobra.Value <> gobjSolicitudMultiple.Tipo_Maniobra.ToString() Or _
               txtBooking.Text <> gobjSolicitudMultiple.Booking Or _
               txtCiudad.Text <> gobjSolicitudMultiple.Ciudad Or _
               txtCp.Text <> gobjSolicitudMultiple.Cp Or _
               txtDireccion.Text <> gobjSolicitudMultiple.Direccion Or _
               txtFolioEntrada.Text <> gobjSolicitudMultiple.Folio_Entrada Or _
               txtIdBuque.Text <> gobjSolicitudMultiple.Buque Or _
               txtNombreCliente.Text <> gobjSolicitudMultiple.Cliente Or _
               txtPatente.Text <> gobjSolicitudMultiple.Patente Or _
               txtPedimento.Text <> gobjSolicitudMultiple.Pedimento Or _
               txtPuertoDescarga.Text <> gobjSolicitudMultiple.Puerto_Descarga Or _
               txtPuertoDestino.Text <> gobjSolicitudMultiple.Puerto_Destino Or _
               txtRegistro.Text <> gobjSolicitudMultiple.Registro Or _
               txtRfcCliente.Text <> gobjSolicitudMultiple.Rfc Or _
               txtViaje.Text <> gobjSolicitudMultiple.Vid Or _
                txtNombreChofer.Text <> gobjSolicitudMultiple.Chofer Or _
       txtLineaTransportista.Text <> gobjSolicitudMultiple.Linea_Trans Or _
         txtNumeroEconomico.Text <> gobjSolicitudMultiple.No_Economico Or _
      txtPlacas.Text <> gobjSolicitudMultiple.Placas Or _
        txtNumeroLicencia.Text <> gobjSolicitudMultiple.No_Licencia Or _
          txtDCEmpAduanal.Text <> gobjSolicitudMultiple.DC_emp_aduanal Or _
            txtNombreEmpAduanal.Text <> gobjSolicitudMultiple.Emp_aduanal Then

            ' Or evaluates every comparison. Article and maneuver type are compared as text
            ' through ToString, so a stored article 3 matches a field value of "3".
            res = True

        End If


        Return res

    End Function

    ''' <summary>
    ''' Returns True only when a request is loaded and its Estado is "N". With no request loaded it
    ''' returns False.
    ''' </summary>
    Private Function sePuedeRectificar() As Boolean

        Dim respuesta As Boolean = False

        If gobjSolicitudMultiple IsNot Nothing Then

            If gobjSolicitudMultiple.Estado = "N" Then

                respuesta = True

            End If

        End If

        Return respuesta

    End Function
    ''' <summary>
    ''' Fills the customs employee's DC and name from a catalog search. Collection indexes start at
    ''' 1, so item 1 is the DC. A Nothing or empty result leaves both fields unchanged.
    ''' </summary>
    Private Sub btnBuscarEmpAduanal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarEmpAduanal.Click

        Dim col As New Collection

        ' Replaces the empty collection created above. Items 1 and 2 follow the DC, Nombre order
        ' that guardarEmpAALocal writes.
        col = busquedaEnCatalogo("EMPLEADO_AA", "DS", "", "", "EMPLEADO_AA", "", "", Nothing, True, Nothing)

        If col IsNot Nothing Then
            If col.Count > 0 Then
                txtDCEmpAduanal.Text = col.Item(1)
                txtNombreEmpAduanal.Text = col.Item(2)
            End If
        End If


    End Sub
    ''' <summary>
    ''' Fills five driver fields from items 1 to 5. This is the same order as the AddCHOFERESRow
    ''' arguments in guardarTransportistaLocal: license, driver, carrier line, economic number,
    ''' plates. Nothing or an empty result changes nothing.
    ''' </summary>
    Private Sub btnBuscarChofer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarChofer.Click
        Dim col As New Collection

        col = busquedaEnCatalogo("CHOFERES", "DS", "", "", "CHOFERES", "", "", Nothing, True, Nothing)

        If col IsNot Nothing Then
            If col.Count > 0 Then
                txtNumeroLicencia.Text = col.Item(1)
                txtNombreChofer.Text = col.Item(2)
                txtLineaTransportista.Text = col.Item(3)
                txtNumeroEconomico.Text = col.Item(4)
                txtPlacas.Text = col.Item(5)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the client, and then the responsible person if one is entered, in clientes.xml, keyed
    ''' by RFC. When the client RFC is blank, nothing is saved, including the responsible person.
    ''' </summary>
    Private Sub guardarClienteLocal()

        Dim resp As Boolean = False

        Dim dsClientes As New DS_ClientesLocales
        Dim newRowCliente As DataRow
        Dim rfcClientes As String
        Dim nombreClientes As String

        rfcClientes = ""
        nombreClientes = ""
        newRowCliente = Nothing

        ' Any exception while reading, updating or writing is caught and discarded. The file stays
        ' as last written and the user sees no message.
        Try
            If txtRfcCliente.Text <> "" Then
                If existeArchivo(Application.StartupPath & "\" & "clientes.xml") = True Then

                    dsClientes.ReadXml(Application.StartupPath & "\" & "clientes.xml", XmlReadMode.IgnoreSchema)
                Else
                    ' Writing the empty typed dataset creates the file, so the read that follows
                    ' always finds one.
                    dsClientes.WriteXml(Application.StartupPath & "\" & "clientes.xml", XmlWriteMode.DiffGram)

                End If


                dsClientes.ReadXml(Application.StartupPath & "\" & "clientes.xml", XmlReadMode.IgnoreSchema)

                rfcClientes = txtRfcCliente.Text
                nombreClientes = txtNombreCliente.Text
                ' Rows.Find searches the table's primary key, so the RFC is the key value. An
                ' existing RFC updates that row in place instead of adding a duplicate.
                newRowCliente = dsClientes.Tables("CLIENTES").Rows.Find(rfcClientes)
                If newRowCliente Is Nothing Then
                    dsClientes.CLIENTES.AddCLIENTESRow(rfcClientes, nombreClientes, txtCiudad.Text, txtDireccion.Text, txtCp.Text, "", "")
                Else
                    newRowCliente("RFC") = rfcClientes
                    newRowCliente("CLIENTE") = nombreClientes
                    newRowCliente("CIUDAD") = txtCiudad.Text
                    newRowCliente("DIRECCION") = txtDireccion.Text
                    newRowCliente("CP") = txtCp.Text
                    newRowCliente("REPRESENTANTE") = txtRepresentanteResponsable.Text
                End If

                ' Accepting changes before writing makes the DiffGram hold every row as current,
                ' unchanged data.
                dsClientes.CLIENTES.AcceptChanges()

                ' The responsible person is stored in the same table under its own RFC, with city,
                ' address and postal code blank. If it has the same RFC as the client, the
                ' client's address fields saved just above are kept.
                If txtRFCResponsable.Text <> "" Then
                    rfcClientes = txtRFCResponsable.Text
                    nombreClientes = txtNombreResponsable.Text
                    newRowCliente = dsClientes.Tables("CLIENTES").Rows.Find(rfcClientes)
                    If newRowCliente Is Nothing Then
                        dsClientes.CLIENTES.AddCLIENTESRow(rfcClientes, nombreClientes, "", "", "", "", txtRepresentanteResponsable.Text)
                    Else
                        newRowCliente("RFC") = rfcClientes
                        newRowCliente("CLIENTE") = nombreClientes
                        If rfcClientes <> txtRfcCliente.Text Then
                            newRowCliente("CIUDAD") = ""
                            newRowCliente("DIRECCION") = ""
                            newRowCliente("CP") = ""
                        End If
                        newRowCliente("REPRESENTANTE") = txtRepresentanteResponsable.Text
                    End If
                End If

                dsClientes.CLIENTES.AcceptChanges()


                ' The whole table is rewritten, replacing the previous file contents.
                dsClientes.WriteXml(Application.StartupPath & "\" & "clientes.xml", XmlWriteMode.DiffGram)

                dsClientes = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Stores the customs employee in empleadoaduanal.xml, keyed by DC. This happens only when both
    ''' DC and name are filled. The patente is taken from the request's txtPatente field.
    ''' </summary>
    Private Sub guardarEmpAALocal()

        Dim resp As Boolean = False

        Dim dsEmpAA As New DS_EmpleadoAduanalLocal
        Dim newRowEmpAA As DataRow
        Dim DC As String
        Dim Nombre As String
        Dim Patente As String

        DC = ""
        Nombre = ""
        Patente = ""
        newRowEmpAA = Nothing

        Try
            ' Both fields must be non-empty. A DC with a blank name, or a name with a blank DC, is
            ' skipped.
            If Not txtDCEmpAduanal.Text = "" And Not txtNombreEmpAduanal.Text = "" Then
                If existeArchivo(Application.StartupPath & "\" & "empleadoaduanal.xml") = True Then

                    dsEmpAA.ReadXml(Application.StartupPath & "\" & "empleadoaduanal.xml", XmlReadMode.IgnoreSchema)
                Else
                    dsEmpAA.WriteXml(Application.StartupPath & "\" & "empleadoaduanal.xml", XmlWriteMode.DiffGram)

                End If


                dsEmpAA.ReadXml(Application.StartupPath & "\" & "empleadoaduanal.xml", XmlReadMode.IgnoreSchema)

                DC = txtDCEmpAduanal.Text
                Nombre = txtNombreEmpAduanal.Text
                Patente = txtPatente.Text
                ' Find uses the table's primary key, so an existing DC updates its name and
                ' patente instead of adding a row.
                newRowEmpAA = dsEmpAA.Tables("EMPLEADO_AA").Rows.Find(DC)
                If newRowEmpAA Is Nothing Then
                    dsEmpAA.EMPLEADO_AA.AddEMPLEADO_AARow(DC, Nombre, Patente)
                Else
                    newRowEmpAA("DC") = DC
                    newRowEmpAA("Nombre") = Nombre
                    newRowEmpAA("Patente") = Patente

                End If

                dsEmpAA.EMPLEADO_AA.AcceptChanges()

                dsEmpAA.WriteXml(Application.StartupPath & "\" & "empleadoaduanal.xml", XmlWriteMode.DiffGram)

                dsEmpAA = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Stores the driver in transportistas.xml, keyed by license number. Only the license is
    ''' required, and the other columns may be saved blank.
    ''' </summary>
    Private Sub guardarTransportistaLocal()

        Dim resp As Boolean = False

        Dim dsTransportistas As New DS_TransportistaLocal
        Dim newRowTransportista As DataRow
        Dim Licencia As String
        Dim Chofer As String
        Dim LineaTrans As String

        Licencia = ""
        Chofer = ""
        LineaTrans = ""
        newRowTransportista = Nothing

        Try
            If Not txtNumeroLicencia.Text = "" Then
                If existeArchivo(Application.StartupPath & "\" & "transportistas.xml") = True Then

                    dsTransportistas.ReadXml(Application.StartupPath & "\" & "transportistas.xml", XmlReadMode.IgnoreSchema)
                Else
                    dsTransportistas.WriteXml(Application.StartupPath & "\" & "transportistas.xml", XmlWriteMode.DiffGram)

                End If


                dsTransportistas.ReadXml(Application.StartupPath & "\" & "transportistas.xml", XmlReadMode.IgnoreSchema)

                Licencia = txtNumeroLicencia.Text
                ' A license already present has all four descriptive columns overwritten with the
                ' current form values.
                newRowTransportista = dsTransportistas.Tables("CHOFERES").Rows.Find(Licencia)
                If newRowTransportista Is Nothing Then
                    dsTransportistas.CHOFERES.AddCHOFERESRow(Licencia, txtNombreChofer.Text, txtLineaTransportista.Text, txtNumeroEconomico.Text, txtPlacas.Text)
                Else
                    newRowTransportista("LICENCIA") = Licencia
                    newRowTransportista("CHOFER") = txtNombreChofer.Text
                    newRowTransportista("LineaTransportista") = txtLineaTransportista.Text
                    newRowTransportista("NumeroEconomico") = txtNumeroEconomico.Text
                    newRowTransportista("Placas") = txtPlacas.Text
                End If

                dsTransportistas.CHOFERES.AcceptChanges()

                dsTransportistas.WriteXml(Application.StartupPath & "\" & "transportistas.xml", XmlWriteMode.DiffGram)

                dsTransportistas = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs only when the template checkbox is checked. crearDocumentoParaFirma builds the document
    ''' under the template file name. The confirmation appears only if a dataset comes back, and a
    ''' Nothing result ends silently.
    ''' </summary>
    Private Sub guardarPlantilla()

        If chkGuardarPlantilla.Checked = True Then
            Dim ds As DataSet
            ds = crearDocumentoParaFirma("PlantillaSolicitudMultiple.xml")
            If ds IsNot Nothing Then
                MsgBox("El Documento ha sido guardado como Plantilla")
            End If
        End If

    End Sub


End Class
