' Handles the form's toolbar actions, digital signing, self-assignment, stepping through the
' parent form's document list, saving and loading a template, and editing the personnel and
' vehicle grids. Shared state ties these together: gobjDocumento is the current document,
' gintPosicion indexes gobjParent.glstDocumentos, and DS_AuxDoctoFormatoUnico holds the rows both
' grids show. The flags gblnSeModificoPersonal and gblnSeModificoVehiculos record grid edits.
' Navigation re-runs Init on the chosen document. Loading a template assigns controls whose change
' handlers fire, so the order of those assignments matters.
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Infragistics.Excel
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinStatusBar
Imports System.IO
Imports System.IO.File
Imports System.Security.Cryptography
Partial Public Class documentoFormatoUnico
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Builds the dataset to sign from the current document and passes it to mostrarProcesoDeFirma.
   ''' The result is True only if a dataset was produced and that routine reports success; otherwise
   ''' it is False. Both file names derive from the document code: codigo "123" gives "123.xml" as
   ''' the file to sign and "f123.xml" as the second name.
   ''' </summary>
   Private Function firmarDocumentoDigitalmente()

      'definir variables
      Dim Firmado As Boolean
      Dim nuevoDocumento As DS_doctoFormatoUnico 'Dataset con el contenido del documento
      Dim strArchivoADecriptar As String         'Contiene el nombre del archivo encriptado que se va a firmar y enviar en correo
      Dim strArchivoDecriptado As String         'Contiene el nombre del archivo NO encriptado (solo para mantenerlo en el servidor)

      'inicializar variables
      strArchivoADecriptar = gobjDocumento.codigo & ".xml"
      strArchivoDecriptado = "f" & gobjDocumento.codigo & ".xml"
      nuevoDocumento = New DS_doctoFormatoUnico
      Firmado = False


      'Lamadad de funciones
      'crear el nuevo documento a firmar
      nuevoDocumento = crearDocumentoParaFirma(strArchivoADecriptar)

      'validar que ya se haya creado el documento
      If Not nuevoDocumento Is Nothing Then

         'firmar el documento
         Firmado = mostrarProcesoDeFirma(nuevoDocumento, strArchivoADecriptar, strArchivoDecriptado, Me, gobjDocumento.nid, , mdlGenerales.enumTipoDocumento.FormatoUnicoDeAccesoAlPuerto, True)

      End If

      Return Firmado

   End Function

   ''' <summary>
   ''' Calls autoasignar with two empty strings only while nidautoasignado is empty. An already
   ''' assigned document returns False without any call, so False means either "already assigned" or
   ''' "assignment failed".
   ''' </summary>
   Private Function autoasignarDocumento() As Boolean
      Dim resultado As Boolean = False

      'validar que el documento no esté autoasignado AOUN
      If gobjDocumento.nidautoasignado = "" Then

         'autoasignar el documento
         resultado = gobjDocumento.autoasignar("", "")

      End If

      Return resultado

   End Function

   ''' <summary>
   ''' Moves one document forward in gobjParent.glstDocumentos and reloads the form for it through
   ''' Init with no action. The first move off the initial list also clears gblnesListaInicial and
   ''' enables the back button. With three documents (indexes 0 to 2), a click at position 1 goes to
   ''' 2. Another click at 2 keeps position 2, disables the forward button and reloads the same
   ''' document.
   ''' </summary>
   Private Sub unDocumentoAdelante()

      Dim maxposicion As Integer
      Dim obj As clDocumento = Nothing

      maxposicion = 0

      'si es la primera forma
      If gblnesListaInicial Then

         'cambiarle el estado
         gblnesListaInicial = False

         'habilitar el botón
         tlbarBtnIzq.Enabled = True
      End If

      If Not gobjParent.glstDocumentos Is Nothing Then

         'validar el index de la posicion del documento solicitado
         maxposicion = gobjParent.glstDocumentos.Length - 1
         ' maxposicion is the last valid index. Clamping gintPosicion to it keeps the array lookup
         ' below in range at the end of the list.
         If gintPosicion >= maxposicion Then
            tlbarBtnDer.Enabled = False
            gintPosicion = maxposicion
         Else
            gintPosicion = gintPosicion + 1
            tlbarBtnIzq.Enabled = True
         End If

         'obtener el documento deseado
         obj = gobjParent.glstDocumentos(gintPosicion)

         'inicializar la forma
         Init(obj.nidestado_proceso, obj, gobjParent, mdlGenerales.enumAccionesDeDocumento.SinAccion)
      End If

   End Sub

   ''' <summary>
   ''' Mirrors unDocumentoAdelante in the other direction. From position 2 a click goes to 1 and
   ''' re-enables the forward button. At 0 it stays at 0, disables the back button and reloads the
   ''' first document. gblnesListaInicial is not touched here.
   ''' </summary>
   Private Sub unDocumentoAtras()

      Dim maxposicion As Integer
      Dim obj As clDocumento = Nothing

      maxposicion = 0

      If Not gobjParent.glstDocumentos Is Nothing Then

         'validar el index de la posicion del documento solicitado
         maxposicion = gobjParent.glstDocumentos.Length - 1
         If gintPosicion <= 0 Then
            tlbarBtnIzq.Enabled = False
            gintPosicion = 0
         Else
            gintPosicion = gintPosicion - 1
            tlbarBtnDer.Enabled = True
         End If

         'obtener el documento deseado
         obj = gobjParent.glstDocumentos(gintPosicion)

         'inicializar la forma
         Init(obj.nidestado_proceso, obj, gobjParent, mdlGenerales.enumAccionesDeDocumento.SinAccion)
      End If

   End Sub

   Private Sub guardarClienteLocal()

      'definir variables
      Dim resultado As Boolean = False
      Dim objDS As New DS_ClientesLocales
      Dim strValue As String = ""
      Dim strValue2 As String = ""
      Dim dRow As System.Data.DataRow = Nothing

      Try

      Catch ex As Exception

      End Try

   End Sub

   ''' <summary>
   ''' Saves the current content as a template only when chkGuardarPlantilla is checked. It reuses
   ''' crearDocumentoParaFirma with the fixed name PlantillaFormatoUnico.xml, the same file name
   ''' chkAbrirPlantilla_CheckedChanged reads back. The confirmation appears only if a dataset came
   ''' back.
   ''' </summary>
   Private Sub guardarPlantilla()

      Dim objPlantilla As System.Data.DataSet

      If chkGuardarPlantilla.Checked Then
         objPlantilla = crearDocumentoParaFirma("PlantillaFormatoUnico.xml")

         If Not (objPlantilla Is Nothing) Then
            MsgBox("El Documento ha sido guardado como Plantilla")
         End If
      End If

   End Sub

   ''' <summary>
   ''' Fills the header controls from the first FORMATOUNICO row of the XML file; Exit For stops
   ''' after that row. It then replaces the grid tables with the file's FORMATOUNICO_PERSONAL and
   ''' FORMATOUNICO_VEHICULOS rows. The attachment tables are emptied and not refilled, so a loaded
   ''' template carries no files.
   ''' </summary>
   Private Sub cargarPlantillaDeDocumento(ByVal pstrPlantilla As String)

      'definir variables
      Dim Doc As New DS_doctoFormatoUnico
      Dim xNodes As System.Data.DataRow() = Nothing
      Dim xnode As System.Data.DataRow = Nothing
      Dim xNodesChild As System.Data.DataRow() = Nothing
      Dim xnodeChild As System.Data.DataRow = Nothing

      Doc.ReadXml(pstrPlantilla)

      If Not Doc Is Nothing Then
         xNodes = Doc.Tables("FORMATOUNICO").Select()
         If Not (xNodes Is Nothing) Then
            For Each xnode In xNodes
               Me.txtEmpresaProveedora.Text = xnode("NombreEmpresaProveedora")
               Me.dtpfechaEntrega.Value = xnode("FechaDeEntrega")
               Me.dtpFechaFinVigencia.Value = xnode("FechaFinDeVigencia")
               Me.dtpFechaInicioVigencia.Value = xnode("FechaInicioDeVigencia")
               Me.txtIDCredencialAcuseRecibo.Text = xnode("IDCredencial")
               Me.txtMotivoActividad.Text = xnode("MotivoDeActividad")
               ' Setting the area combo fires cmbArea_ValueChanged, which copies the combo's
               ' display text into txtNombreAreaEspecifica. The template value assigned a few
               ' lines below then overwrites that text, so that assignment must stay after this
               ' one.
               Me.cmbAreaQueVisita.Value = xnode("AreaDeTrabajo")
               Me.txtNidEmpresa.Text = xnode("NidEmpresa")
               Me.txtNombreQuienRecibe.Text = xnode("NombreAcuseDeRecibo")
               Me.txtNombreAreaEspecifica.Text = xnode("NombreAreaEspecifica")
               Me.txtNombre_Responsable.Text = xnode("NombreResponsable")
               Me.txtObservacionesGenerales.Text = xnode("ObservacionesGenerales")
               Me.txtPatente.Text = xnode("Patente")
               Me.txtRazon_Social_Solicitante.Text = xnode("NombreRazonSocial")
               Me.txtRepresentante_Legal.Text = xnode("NombreRepresentanteLegal")
               Me.cmbTipo_De_Empresa.Value = xnode("TipoDeEmpresa")
               ' cmbTipo_De_Solicitud is set before optTipo_De_Tramite because the option set's
               ' ValueChanged handler reads the request type to configure the personnel grid.
               Me.cmbTipo_De_Solicitud.Value = xnode("TipoDeSolicitud")
               Me.optTipo_De_Tramite.Value = xnode("TipoDeTramite")

               'vaciar los datasets
               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Clear()
               ' AcceptChanges right after Clear commits the removals, so no pending deleted rows
               ' from the previous document remain in these tables.
               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AcceptChanges()
               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Clear()
               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.AcceptChanges()

               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.Clear()
               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()
               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Clear()
               Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()

               'Personal
               xNodesChild = Doc.Tables("FORMATOUNICO_PERSONAL").Select()

               If xNodesChild.Length > 0 Then
                  For Each xnodeChild In xNodesChild
                     ' Arguments follow the typed table's column order, from Ptda through
                     ' IDCredencial. ToString turns DBNull fields of the template into empty
                     ' strings. AcceptChanges after each add marks the row Unchanged, so template
                     ' rows look like loaded data rather than new edits.
                     Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AddFORMATOUNICOPERSONALRow(xnodeChild("Ptda").ToString, xnodeChild("TipoPersonal").ToString, xnodeChild("NombreTipoPersonal").ToString, xnodeChild("TipoAcceso").ToString, xnodeChild("NombreTipoAcceso").ToString, xnodeChild("Nombre").ToString, xnodeChild("ApellidoPaterno").ToString, xnodeChild("ApellidoMaterno").ToString, xnodeChild("Rfc").ToString, xnodeChild("Curp").ToString, xnodeChild("Nss").ToString, xnodeChild("FechaDeNacimiento").ToString, xnodeChild("Folio").ToString, xnodeChild("IDCredencial").ToString)
                     Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()
                  Next
               End If
               'Vehiculos
               xNodesChild = Doc.Tables("FORMATOUNICO_VEHICULOS").Select()

               If xNodesChild.Length > 0 Then
                  For Each xnodeChild In xNodesChild
                     ' Ten positional values go in FORMATOUNICOVEHICULOS column order, from Ptda
                     ' to Observaciones. If the schema's columns were reordered, values would land
                     ' in the wrong columns without any error.
                     Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AddFORMATOUNICOVEHICULOSRow(xnodeChild("Ptda").ToString, xnodeChild("NombreMarca").ToString, xnodeChild("NombreModelo").ToString, xnodeChild("Vin").ToString, xnodeChild("Folio").ToString, xnodeChild("FechaVigenciaDePoliza").ToString, xnodeChild("Poliza").ToString, xnodeChild("Placa").ToString, xnodeChild("Color").ToString, xnodeChild("Observaciones").ToString)
                     Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()
                  Next
               End If
               xnode.AcceptChanges()
               Exit For
            Next
         End If
      End If
   End Sub

   ''' <summary>
   ''' Converts a control's content to a string. A text control that is empty, or a value control
   ''' holding Nothing, yields the literal text "NULL". An empty TextBox gives "NULL", and an
   ''' UltraNumericEditor holding 5 gives "5". Any control type not listed returns an empty string.
   ''' Text and value are reached through late binding on Object and resolved at run time.
   ''' </summary>
   Private Function validaNulosDeControl(ByVal pobjControl As Object) As String

      'definir variables
      Dim strResultado As String = ""


      If TypeOf pobjControl Is System.Windows.Forms.TextBox Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraTextEditor Then
         If (pobjControl.Text = "" Or pobjControl.Text Is Nothing) Then
            strResultado = "NULL"
         Else
            strResultado = pobjControl.Text
         End If
      ElseIf TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraNumericEditor Or TypeOf pobjControl Is DateTimePicker Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraDateTimeEditor Or TypeOf pobjControl Is System.Windows.Forms.ComboBox Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraOptionSet Or TypeOf pobjControl Is Infragistics.Win.UltraWinEditors.UltraComboEditor Or TypeOf pobjControl Is Infragistics.Win.UltraWinGrid.UltraCombo Then

         ' A DateTimePicker's Value is a DateTime and is never Nothing, so that control always
         ' yields its date as text.
         If pobjControl.value Is Nothing Then
            strResultado = "NULL"
         Else
            strResultado = pobjControl.value
         End If
      End If


      Return strResultado

   End Function

   ''' <summary>
   ''' Shows an open-file dialog. If the user accepts a file that passes esTamañoDeArchivoValido, it
   ''' returns the file's bytes and sets the two ByRef arguments: the short name from
   ''' obtenerNombreDeArchivo and the full path. Cancel, a rejected size or any exception returns
   ''' Nothing and leaves the ByRef arguments untouched.
   ''' </summary>
   Private Function obtenerArchivoSeleccionado(ByRef pstrNombreDeArchivo As String, ByRef pstrNombreDeArchivoLargo As String) As Byte()

      'definir variables
      Dim objByteImagen As Byte()

      objByteImagen = Nothing

      Try

         'inicializar el filtro del control de openfiledialog
         With Me.ofdControlArchivos
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = "jpg"
            .DereferenceLinks = True
            ' Each filter entry pairs a description with a pattern, giving five choices.
            ' DefaultExt adds ".jpg" when the typed name has no extension.
            .Filter = "JPG files (*.jpg)|*.jpg|Tiff files (*.tif)|*.tif|Excel files (*.xls)|*.xls|Word files (*.doc)|*.doc|All files|*.*"
            .Multiselect = False
            .RestoreDirectory = True
            .ShowHelp = True
            .ShowReadOnly = False
            .ReadOnlyChecked = False
            .Title = "Selecione su archivo anexo ..."
            .ValidateNames = True
         End With

         'mostrar el usuario
         If Me.ofdControlArchivos.ShowDialog() = DialogResult.OK Then

            ' Files are checked before they are read, so ReadAllBytes only runs on a file that
            ' passed esTamañoDeArchivoValido.
            If esTamañoDeArchivoValido(Me.ofdControlArchivos.FileName) Then
               'obtener el nombre del archivo
               pstrNombreDeArchivo = obtenerNombreDeArchivo(Me.ofdControlArchivos.FileName)
               pstrNombreDeArchivoLargo = Me.ofdControlArchivos.FileName
               objByteImagen = System.IO.File.ReadAllBytes(Me.ofdControlArchivos.FileName)

           Else

              MsgBox("El tamaño del archivo excede el permitido (max 1mb), verifique !")

           End If


         End If


      Catch ex As Exception
         ' Errors such as an unreadable file are shown in a dialog titled with the form caption
         ' instead of reaching the caller.
         MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
         objByteImagen = Nothing

      End Try


      Return objByteImagen

   End Function

   ''' <summary>
   ''' Toolbar handlers only forward to form routines, so behaviour changes belong in those routines
   ''' rather than here.
   ''' </summary>
   Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnCerrar.Click
      Salir()
   End Sub

   Private Sub tlbarBtnNuevo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnNuevo.Click
      Nuevo()
   End Sub

   Private Sub tlbarBtnGrabar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnGrabar.Click
      Guardar()
   End Sub

   Private Sub tlbarBtnAprobar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnAprobar.Click
      Aprobar()
   End Sub

   Private Sub tlbarBtnAutoasignar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnAutoasignar.Click
      AutoAsignar()
   End Sub

   Private Sub tlbarBtnRechazar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnRechazar.Click
      Rechazar()
   End Sub

   Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnCopiarDocumento.Click
      Copiar()
   End Sub

   Private Sub tlbarBtnDesHacer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnDesHacer.Click
      Deshacer()
   End Sub

   Private Sub tlbarBtnIncidencias_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnIncidencias.Click
      mostrarIncidencias(gobjDocumento)
   End Sub

   Private Sub tlbarBtnImpresion_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnImpresion.Click
      imprimirDocumento()
   End Sub

   Private Sub tlbarBtnIzq_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnIzq.Click
      unDocumentoAtras()
   End Sub

   Private Sub tlbarBtnDer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnDer.Click
      unDocumentoAdelante()
   End Sub

   Private Sub btnBuscarCliente_Click(ByVal sender As Object, ByVal e As EventArgs)
   End Sub

   ''' <summary>
   ''' Copies the display text of the selected area, not its value, so the name field matches what
   ''' the combo shows.
   ''' </summary>
   Private Sub cmbArea_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAreaQueVisita.ValueChanged
      Me.txtNombreAreaEspecifica.Text = Me.cmbAreaQueVisita.Text
   End Sub

   ''' <summary>
   ''' Loads the template only for a new document, or for a pending-approval document whose company
   ''' and user match the current user. Unchecking after a successful load lets the box be used
   ''' again. That nested CheckedChanged call does nothing because Checked is then False. If the
   ''' file is missing or the state does not qualify, the box stays checked.
   ''' </summary>
   Private Sub chkAbrirPlantilla_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAbrirPlantilla.CheckedChanged


      If Me.chkAbrirPlantilla.Checked Then
         If (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Nuevo Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Or (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario)) Then
            If mdlGenerales.existeArchivo(PAR_DIRECTORIOROOT & "\ORIGINAL\PlantillaFormatoUnico.xml") Then
               Me.cargarPlantillaDeDocumento(PAR_DIRECTORIOROOT & "\ORIGINAL\PlantillaFormatoUnico.xml")
               Me.chkAbrirPlantilla.Checked = False
            End If
         End If
      End If
   End Sub

   ''' <summary>
   ''' The minus and plus buttons keep the count between 0 and 999. Prefixing "0" turns an empty
   ''' value into "0"; a value of 7 becomes "07", then 7, then 6. A value that is not digits fails
   ''' CInt; "-3", for example, becomes "0-3". The empty Catch then leaves the value unchanged.
   ''' </summary>
   Private Sub btnNumeroMenos_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNumeroMenos.Click
      Dim intAux As Integer = 0

      Try
         intAux = CInt("0" & Me.txtCantidadEntregada.Value)
         If intAux > 0 Then
            intAux = intAux - 1
         End If
         Me.txtCantidadEntregada.Value = intAux
      Catch
      End Try
   End Sub

   Private Sub btnNumeroMas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNumeroMas.Click
      Dim intAux As Integer = 0

      Try
         intAux = CInt("0" & Me.txtCantidadEntregada.Value)
         ' At 999 the count stays at 999, the upper bound matching the minus button's floor of 0.
         If intAux < 999 Then
            intAux = intAux + 1
         End If
         Me.txtCantidadEntregada.Value = intAux
      Catch
      End Try
   End Sub

   Private Sub txtPatente_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatente.LostFocus

      'Propósito: Buscar si ya existe esa patente en el catalogo de agentes aduanales para recuperar el Nombre del Agente

      'definir variables
      Dim dtrowCatalogoAgentes As System.Data.DataRow = Nothing


      ' Only a non-empty patent is looked up. A match overwrites the agent name and legal
      ' representative with the catalogue columns NOM_AGENTE and REPRESENTANTE. With no match,
      ' both fields keep what was typed.
      If Not (Me.txtPatente.Text = "") Then
         dtrowCatalogoAgentes = buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, Me.txtPatente.Text)
         If Not dtrowCatalogoAgentes Is Nothing Then
            Me.txtAgente_Aduanal.Text = dtrowCatalogoAgentes.Item("NOM_AGENTE")
            Me.txtRepresentante_Legal.Text = dtrowCatalogoAgentes.Item("REPRESENTANTE")
         End If
      End If
   End Sub

   Private Sub optTipo_De_Tramite_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTipo_De_Tramite.ValueChanged
       ' PROPOSITO Configurar el Grid
      Me.chkEntregaCredencial.Visible = False
      ' Concatenating onto 0 turns a Nothing value into 0. The credential checkbox is shown only
      ' for procedure types 2 and 3.
      If CInt(0 & Me.optTipo_De_Tramite.Value) = 2 Or CInt(0 & Me.optTipo_De_Tramite.Value) = 3 Then
         Me.chkEntregaCredencial.Visible = True
      End If

      ' configurarGrid runs first with the request type. The block below then overrides column
      ' visibility for procedure types 2 to 4 with request type 1 or 3, showing the name columns,
      ' Folio and IDCredencial. Columns not listed there, such as Nss, keep whatever
      ' configurarGrid set.
      Me.configurarGrid(CInt(0 & Me.cmbTipo_De_Solicitud.Value))

      If CInt(0 & Me.optTipo_De_Tramite.Value) = 2 Or CInt(0 & Me.optTipo_De_Tramite.Value) = 3 Or CInt(0 & Me.optTipo_De_Tramite.Value) = 4 Then
         If CInt(0 & Me.cmbTipo_De_Solicitud.Value) = 1 Or CInt(0 & Me.cmbTipo_De_Solicitud.Value) = 3 Then
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("Ptda").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("TipoPersonal").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("NombreTipoPersonal").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("TipoAcceso").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("NombreTipoAcceso").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("Nombre").Hidden = False
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("ApellidoPaterno").Hidden = False
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("ApellidoMaterno").Hidden = False
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("Rfc").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("Curp").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("FechaDeNacimiento").Hidden = True
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("Folio").Hidden = False
            Me.gridColeccionPersonal.DisplayLayout.Bands.Item(0).Columns.Item("IDCredencial").Hidden = False

         End If
      End If

   End Sub

   ''' <summary>
   ''' Returns the next item number as text: the highest numeric Ptda among rows not marked Deleted,
   ''' plus one. Rows "1", "5" and "x" give "6", and an empty table gives "1". The RowState test
   ''' comes first because reading a column of a Deleted row throws, and AndAlso stops before that
   ''' read.
   ''' </summary>
   Private Function siguientePartida(ByVal pTabla As System.Data.DataTable) As String
      Dim intMax As Integer = 0
      Dim intValor As Integer = 0
      For Each dRow As System.Data.DataRow In pTabla.Rows
         If dRow.RowState <> System.Data.DataRowState.Deleted AndAlso Integer.TryParse(dRow("Ptda").ToString, intValor) AndAlso intValor > intMax Then
            intMax = intValor
         End If
      Next
      Return (intMax + 1).ToString
   End Function

   ''' <summary>
   ''' Ptda is the highest existing Ptda plus one. For example, with rows 1, 2, 3 the new row gets
   ''' "4". After a delete the number does not repeat: delete row 2 of rows 1, 2, 3, then add, and
   ''' the new row is "4".
   ''' </summary>
   Private Sub btnAddPersonal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddPersonal.Click

      'definir variables
      Me.gblnSeModificoPersonal = True

      'agregar el personal
      'Di Columna
      Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AddFORMATOUNICOPERSONALRow( _
          siguientePartida(Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL), _
          "3", _
          "", _
          "2", _
          "", _
          "", _
          "", _
          "", _
          "", _
          "", _
          "0", _
          "", _
          "0", "0")

      'habilitar el botón del archivo
     Me.btnAddFilePersonal.Enabled = True

   End Sub

   ''' <summary>
   ''' Adds a blank vehicle row numbered by siguientePartida, with "0" in the fifth field and empty
   ''' strings elsewhere. It also flags vehicles as modified and enables attaching a file.
   ''' </summary>
   Private Sub btnAddVehiculo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddVehiculo.Click

      'definir variables
      Me.gblnSeModificoVehiculos = True

      'agregar el vehiculo
      'Di Columna
      Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AddFORMATOUNICOVEHICULOSRow( _
          siguientePartida(Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS), _
          "", _
          "", _
          "", _
          "0", _
          "", _
          "", _
          "", _
          "", _
          "")


      'habilitar el botón del archivo
      Me.btnAddFileVehiculo.Enabled = True

   End Sub

   ''' <summary>
   ''' Deletes the selected vehicle rows without a confirmation prompt and flags vehicles as
   ''' modified.
   ''' </summary>
   Private Sub btnDelVehiculo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelVehiculo.Click

      'definir variables
      Me.gblnSeModificoVehiculos = True

      'eliminar el vehiculo
      Me.gridColeccionVehiculos.DeleteSelectedRows(False)

      'validar
      If Me.gridColeccionVehiculos.Rows.Count = 0 Then
         ' With no rows left there is nothing to attach to or remove files from, so both file
         ' buttons are disabled. After this block, AcceptChanges commits pending changes in the
         ' vehicle attachment table.
         Me.btnAddFileVehiculo.Enabled = False
         Me.btnDelFileVehiculo.Enabled = False
      End If
      'eliminar todos los renglones borrados
      Me.DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AcceptChanges()

   End Sub

   ''' <summary>
   ''' Removes the selected personnel rows without a prompt and flags personnel as modified. The
   ''' personnel file buttons are disabled once the grid is empty.
   ''' </summary>
   Private Sub btnDelPesonal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelPesonal.Click

      'definir variables
      Me.gblnSeModificoPersonal = True


      'eliminar el renglon
      Me.gridColeccionPersonal.DeleteSelectedRows(False)

      'validar
      If Me.gridColeccionPersonal.Rows.Count = 0 Then
         Me.btnAddFilePersonal.Enabled = False
         Me.btnDelFilePersonal.Enabled = False
      End If

   End Sub

End Class
