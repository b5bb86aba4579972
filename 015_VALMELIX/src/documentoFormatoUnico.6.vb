' Clears validation icons, checks the rules for credential delivery, date range and
' self-assignment, and drives signing, rejection, printing and incident lookup for the document
' held in gobjDocumento. Printing and the XML build both turn the shared gobjFormatoUnico, with
' its personnel, vehicle and file arrays, into a DS_doctoFormatoUnico typed dataset. That dataset
' has a single FORMATOUNICO header row, and every personnel and vehicle row points to it.
' imprimirDocumento reloads gobjFormatoUnico from gobjDocumento.obtenerDocumento before
' crearDocumentoParaImpresion reads it, while crearDocumentoParaFirma reads gobjFormatoUnico as it
' stands and also writes the dataset as XML under PAR_DIRECTORIOROOT\ORIGINAL. Both builders
' overwrite the shared gob* personnel, vehicle and file fields as they walk the arrays, so
' afterward those fields hold the last non-empty arrays processed.
Imports System.Xml
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.Web
Imports System.Web.Mail
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win.UltraWinToolbars
Imports System.Management.Instrumentation
Imports System.IO
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.SqlClient
Imports Infragistics.Win.FormattedLinkLabel

Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

#Region "MANEJO DE MENSAJES DE ERROR"
    ''' <summary>
    ''' Setting an ErrorProvider message to an empty string removes its icon, so calling this before
    ''' a new validation pass drops every earlier mark. A control that gets SetError elsewhere but
    ''' is not listed here keeps its old icon.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()
        errorProviderDocumento.SetError(gridColeccionPersonal, "")
        errorProviderDocumento.SetError(gridColeccionVehiculos, "")


        errorProviderDocumento.SetError(dtpFechaDeCreacion, "")
        errorProviderDocumento.SetError(txtCantidadEntregada, "")
        errorProviderDocumento.SetError(lblNumeroDeCredenciales, "")
        errorProviderDocumento.SetError(txtObservacionesGenerales, "")
        errorProviderDocumento.SetError(cmbTipo_De_Empresa, "")
        errorProviderDocumento.SetError(txtRazon_Social_Solicitante, "")
        errorProviderDocumento.SetError(cmbAreaQueVisita, "")
        errorProviderDocumento.SetError(txtNombreAreaEspecifica, "")
        errorProviderDocumento.SetError(dtpFechaFinVigencia, "")
        errorProviderDocumento.SetError(dtpFechaInicioVigencia, "")
        errorProviderDocumento.SetError(txtMotivoActividad, "")
        errorProviderDocumento.SetError(txtEmpresaProveedora, "")
        errorProviderDocumento.SetError(cmbTipo_De_Solicitud, "")

        errorProviderDocumento.SetError(txtNidEmpresa, "")
        errorProviderDocumento.SetError(txtIDCredencialAcuseRecibo, "")
        errorProviderDocumento.SetError(txtNombreQuienRecibe, "")
        errorProviderDocumento.SetError(dtpfechaEntrega, "")
        errorProviderDocumento.SetError(txtAgente_Aduanal, "")
        errorProviderDocumento.SetError(txtRepresentante_Legal, "")
        errorProviderDocumento.SetError(txtPatente, "")
        errorProviderDocumento.SetError(txtNombre_Responsable, "")
        errorProviderDocumento.SetError(grpCuerpoInfo1, "")
        errorProviderDocumento.SetError(grpCuerpoInfo2, "")
        errorProviderDocumento.SetError(grpDatosGenerales, "")
        errorProviderDocumento.SetError(utabPersonal, "")
        errorProviderDocumento.SetError(utabVehiculos, "")
    End Sub
    ''' <summary>
    ''' The rule applies only while chkEntregaCredencial is checked. Then the delivered quantity
    ''' must be nonzero and both the recipient name and the receipt credential ID must be non-empty.
    ''' Or does not short-circuit, so all three tests run, and any one failing returns False. With
    ''' the box unchecked the result is True whatever the fields hold.
    ''' </summary>
    Private Function validaEntregaDeCredenciales() As Boolean
        Dim pBlnRes As Boolean = True
        If chkEntregaCredencial.Checked Then
            If txtCantidadEntregada.Value = 0 _
                Or txtNombreQuienRecibe.Text = "" _
                Or txtIDCredencialAcuseRecibo.Text = "" Then
                pBlnRes = False
            End If
        End If
        Return pBlnRes
    End Function

    Private Function validaFechas() As Boolean

        Dim pBlnRes As Boolean = True
        ' Prefixing "0" lets an empty selection convert instead of throwing. A value of 3 gives
        ' "03" and so 3, while Nothing or an empty value gives "0" and so 0. Only type 3 has its
        ' date range checked.
        If CInt("0" & cmbTipo_De_Solicitud.Value) = 3 Then
            ' Equal start and end values pass; only an end strictly earlier than the start fails.
            If dtpFechaFinVigencia.Value < dtpFechaInicioVigencia.Value Then
                pBlnRes = False
            End If
        End If
        Return pBlnRes
    End Function

    ''' <summary>
    ''' Refreshes gobjDocumento through consultar and returns False at once if that fails. In the
    ''' default mode the check passes only when nidautoasignado equals the logged-in user's
    ''' nidusuario as text. With pstrEsAutoasignacion True it passes only when nidautoasignado is an
    ''' empty string.
    ''' </summary>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean
        Dim pBlnRes As Boolean = True
        If gobjDocumento.consultar() Then
            If Not pstrEsAutoasignacion Then
                If gobjDocumento.nidautoasignado <> PAR_DatosUsuario.nidusuario.ToString Then
                    pBlnRes = False
                End If
            Else
                If gobjDocumento.nidautoasignado <> "" Then
                    pBlnRes = False
                End If
            End If
        Else
            pBlnRes = False
        End If
        Return pBlnRes
    End Function
#End Region
#Region "PROCESOS PARA EL DOCUMENTO"
    ''' <summary>
    ''' The result is exactly what gobjDocumento.firmar returns when it is called with two empty
    ''' strings.
    ''' </summary>
    Private Function firmarDocumento() As Boolean
        Dim pBlnRes As Boolean = False
        'se realiza la adición de la firma en el sistema o servidor de firmas
        'Se realizará por prueba la firma automatica.
        pBlnRes = gobjDocumento.firmar("", "")

        Return pBlnRes
    End Function
    ''' <summary>
    ''' Passes the reason to gobjDocumento.rechazar unchanged and returns its result. An empty
    ''' reason is not checked here.
    ''' </summary>
    Private Function rechazarDocumento(ByVal pstrMotivo As String) As Boolean
        Dim pBlnRes As Boolean = False
        pBlnRes = gobjDocumento.rechazar(pstrMotivo)
        Return pBlnRes
    End Function
    ''' <summary>
    ''' Shows the document as a Crystal report inside a DialogImpresion that is an MDI child of
    ''' FPrincipal, on letter paper in portrait. The wait cursor is restored at the end on every
    ''' path, because every exception in the print branch is caught and turned into a message box.
    ''' </summary>
    Private Sub imprimirDocumento()
        Dim pdsDocumento As DataSet

        Dim pobjCrRep As New CrFormatoUnico
        Dim pFrmDialogo As DialogImpresion
        Dim pstrNombreCompletoDoc As String
        Dim pblnEsImpresion As Boolean
        pstrNombreCompletoDoc = gobjDocumento.codigo & ".xml"
        pstrNombreCompletoDoc = "f" & gobjDocumento.codigo & ".xml"
        pblnEsImpresion = False
        Dim pnumCopias As Integer = 0
        Me.Cursor = Cursors.WaitCursor

        'validar que no se pueda imprimir culaquier documento, revisa si esta solicitado        
        If gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado Or PAR_DatosUsuario.nidempresa = "1" Then
            ' Reloads the full form through obtenerDocumento so the report reflects the data at
            ' print time. The shared globals are set before crearDocumentoParaImpresion runs,
            ' because that method reads gobjFormatoUnico and reassigns the arrays.
            Try
                gobjFormatoUnico = gobjDocumento.obtenerDocumento
                gobVehiculosDeFormatoUnico = gobjFormatoUnico.Vehiculos
                gobjPersonalDeFormatoUnico = gobjFormatoUnico.Personal
                pdsDocumento = crearDocumentoParaImpresion()
                ' crearDocumentoParaImpresion returns Nothing only after showing its own message,
                ' so the Else branch just releases the report without a second message.
                If Not pdsDocumento Is Nothing Then
                    pFrmDialogo = New DialogImpresion
                    pobjCrRep.PrintOptions.PaperSize = PaperSize.PaperLetter
                    pobjCrRep.PrintOptions.PaperOrientation = PaperOrientation.Portrait
                    pobjCrRep.SetDataSource(pdsDocumento)
                    pFrmDialogo.CrystalReportViewer1.ReportSource = pobjCrRep
                    pFrmDialogo.MdiParent = FPrincipal
                    pFrmDialogo.Show()
                Else
                    pobjCrRep.Close()
                    pobjCrRep.Dispose()
                End If
            Catch ex As Exception
                ' Any failure in the print branch ends here, including one raised by
                ' obtenerDocumento or while binding the viewer. The report object is closed and
                ' disposed before the message.
                pobjCrRep.Close()
                pobjCrRep.Dispose()
                MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
            End Try
        Else
            pobjCrRep.Dispose()
            MsgBox("Verifique que el documento no se encuentra Aprobado aun por la Administración Portuaria")
        End If

        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Returns a new DS_Auxiliar whose INCIDENCIAS table is filled from the control web service.
    ''' The service is queried with the current document's company, user and id.
    ''' </summary>
    Public Function consultarIncidencias() As DS_Auxiliar
        Dim pdsAuxiliar As New DS_Auxiliar
        'Procesa el documento obteniendo el documento del servicio web
        Dim pobjIncidencias() As WSEDIV2Control.Incidencias = Nothing
        ' This loop makes a single attempt. If the call returns nothing, pobjIncidencias is left
        ' as Nothing. A service exception is passed on to the caller.
        For pint = 1 To 1
            Try
                pobjIncidencias = WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, gobjDocumento.nidusuario, gobjDocumento.nid)
                If Not pobjIncidencias Is Nothing Then
                    Exit For
                End If
            Catch ex As Exception
                Throw
            End Try
        Next
        pdsAuxiliar.INCIDENCIAS.Clear()
        If Not pobjIncidencias Is Nothing Then
            ' Each incident becomes one row holding emission date, user, description and emitter,
            ' in the order the service returned them.
            For i = 0 To pobjIncidencias.Length - 1
                pdsAuxiliar.INCIDENCIAS.AddINCIDENCIASRow(pobjIncidencias(i).FEMISION, pobjIncidencias(i).NUSUARIO, pobjIncidencias(i).DESCINC, pobjIncidencias(i).EMISOR)
            Next
        Else
            ' A document with no incidents leads to this message.
            MsgBox("No existen incidencias para este documento")
        End If
        ' AcceptChanges marks every row Unchanged. When there are no incidents, an empty table is
        ' returned rather than Nothing.
        pdsAuxiliar.AcceptChanges()
        Return pdsAuxiliar
    End Function
#End Region
#Region "PROCESOS PARA CREACION DEL DOCUMENTO"
    ''' <summary>
    ''' Builds the print dataset from gobjFormatoUnico. It creates one header row carrying formatted
    ''' date strings and a PDF417 barcode image, then one child row per non-null person and vehicle,
    ''' and one file row per non-null attached file. Any exception shows its message and returns
    ''' Nothing. The method also changes shared state: an unparseable FechaEntrega is replaced with
    ''' Now on the shared object.
    ''' </summary>
    Private Function crearDocumentoParaImpresion() As DataSet
        Dim pDsDocumento As New DS_doctoFormatoUnico
        Dim pdr() As DataRow
        Dim pdrc() As DataRow
        Dim fechaConvertida As Date
        Dim fechaNacimiento As String = ""
        Dim medidaEstandarPDF417X As Double
        Dim medidaEstandarPDF417Y As Double
        Dim linAux As Integer = 0
        Dim linAuxArch As Integer = 0
        Dim fila As Integer = 0
        Dim filaArch As Integer = 0
        Dim fdrTipoPersonal As DataRow = Nothing
        Dim patenteFormatoUnico As String = ""
        Dim agenteAduanalFormatoUnico As String = ""
        Dim representanteLegalFormatoUnico As String = ""
        Dim codigoBarras As String = ""
        Dim strTipoPersonal As String = ""
        Dim strTipoAcceso As String = ""
        Try
            pDsDocumento.FORMATOUNICO_PERSONAL_ARCHIVO.Clear()
            pDsDocumento.FORMATOUNICO_PERSONAL_ARCHIVO.AcceptChanges()
            pDsDocumento.FORMATOUNICO_VEHICULO_ARCHIVO.Clear()
            pDsDocumento.FORMATOUNICO_VEHICULO_ARCHIVO.AcceptChanges()
            pDsDocumento.FORMATOUNICO_VEHICULOS.Clear()
            pDsDocumento.FORMATOUNICO_VEHICULOS.AcceptChanges()
            pDsDocumento.FORMATOUNICO_PERSONAL.Clear()
            pDsDocumento.FORMATOUNICO_PERSONAL.AcceptChanges()
            pDsDocumento.FORMATOUNICO.Clear()
            pDsDocumento.FORMATOUNICO.AcceptChanges()
            ' A Patente of "N/D" blanks all three customs labels on the print. Any other value
            ' gets a prefix: a patente 123 prints as "Patente 123", and the agent and legal
            ' representative lines get "A.A. " and "Representante Legal " in front.
            If gobjFormatoUnico.Patente = "N/D" Then
                patenteFormatoUnico = ""
                agenteAduanalFormatoUnico = ""
                representanteLegalFormatoUnico = ""
            Else
                patenteFormatoUnico = "Patente " + gobjFormatoUnico.Patente
                agenteAduanalFormatoUnico = "A.A. " + gobjFormatoUnico.NombreAgenteAduanal
                representanteLegalFormatoUnico = "Representante Legal " + gobjFormatoUnico.RepresentanteLegal
            End If
            codigoBarras = ""
            ' A NidEmpresa of "0" leaves the header row's code column empty; any other value is
            ' copied into it.
            If gobjFormatoUnico.NidEmpresa <> "0" Then
                codigoBarras = gobjFormatoUnico.NidEmpresa
            End If


            ' GetPDF417Size fills medidaEstandarPDF417X and Y, which SaveToImageFile uses to
            ' render a bitmap at 96 dpi named after the document code under
            ' PAR_DIRECTORIOROOT\ORIGINAL. The file is read back as bytes so the image travels
            ' inside the dataset as the header row's last column. A failed write or read lands in
            ' the catch below.
            pdfCtrlCode.GetPDF417Size(2, 1, 1, Barcodes.PDF417.Dimensions.MinX, Barcodes.PDF417.Dimensions.MinX, medidaEstandarPDF417X, medidaEstandarPDF417Y)
            pdfCtrlCode.SaveToImageFile(medidaEstandarPDF417X, medidaEstandarPDF417Y, PAR_DIRECTORIOROOT + "\ORIGINAL\" + gobjDocumento.codigo + ".bmp", 96, Barcodes.PDF417.Dimensions.MinX)
            Dim imageAuxiliar() As Byte = System.IO.File.ReadAllBytes(PAR_DIRECTORIOROOT + "\ORIGINAL\" + gobjDocumento.codigo + ".bmp")
            ' A delivery date that does not parse is replaced by the current time on the shared
            ' object itself, so later reads of gobjFormatoUnico see it too. This also keeps the
            ' CDate below from throwing for this field.
            If Not IsDate(gobjFormatoUnico.FechaEntrega.ToString) Then
                gobjFormatoUnico.FechaEntrega = Now
            End If
            ' Dates become strings here. Delivery keeps the time as dd/MM/yyyy HH:mm:ss, while
            ' update and validity dates keep only day, month and year. If CDate cannot convert one
            ' of those three, the method goes to the catch.
            pDsDocumento.FORMATOUNICO.AddFORMATOUNICORow(gobjDocumento.codigo, gobjDocumento.fechacreacion, gobjDocumento.nombre_usuario, gobjFormatoUnico.TipoSolicitudAcceso, _
            gobjFormatoUnico.NombreTipoSolicitudAcceso, gobjFormatoUnico.TipoTramite, gobjFormatoUnico.NombreTipoTramite, gobjFormatoUnico.TipoEmpresaAcceso, _
            gobjFormatoUnico.NombreTipoEmpresaAcceso, gobjFormatoUnico.NidAreaTrabajo, gobjFormatoUnico.NombreAreaTrabajo, gobjFormatoUnico.CantidadEntregada, _
           codigoBarras, gobjFormatoUnico.NidEmpresa, CDate(gobjFormatoUnico.FechaEntrega).ToString("dd/MM/yyyy HH:mm:ss"), CDate(gobjFormatoUnico.FechaActualizacion).ToString("dd/MM/yyyy"), _
            CDate(gobjFormatoUnico.FechaInicioVigencia).ToString("dd/MM/yyyy"), CDate(gobjFormatoUnico.FechaFinVigencia).ToString("dd/MM/yyyy"), gobjFormatoUnico.entregaCredencial, _
            patenteFormatoUnico, agenteAduanalFormatoUnico, gobjFormatoUnico.NombreAreaEspecifica, gobjFormatoUnico.IDCredencialAcuseRecibo, gobjFormatoUnico.RazonSocialSolicitante, _
            gobjFormatoUnico.EmpresaProveedora, gobjFormatoUnico.NombreAcuseRecibo, gobjFormatoUnico.NombreResponsable, representanteLegalFormatoUnico, _
            gobjFormatoUnico.MotivoActividad, gobjFormatoUnico.Observaciones, gobjFormatoUnico.FirmaElectronica, imageAuxiliar)
            pDsDocumento.FORMATOUNICO.AcceptChanges()
            ' Select with no filter returns the single header row just added. pdr(0) becomes the
            ' parent of every personnel and vehicle row.
            pdr = pDsDocumento.FORMATOUNICO.Select()
            If gobjFormatoUnico.Personal IsNot Nothing Then
                If gobjFormatoUnico.Personal.Length > 0 Then
                    gobjPersonalDeFormatoUnico = gobjFormatoUnico.Personal
                    linAux = gobjFormatoUnico.Personal.Length - 1
                    For fila = 0 To linAux
                        ' Null entries are skipped without a row, so the printed list can be
                        ' shorter than Personal.Length.
                        If gobjPersonalDeFormatoUnico(fila) IsNot Nothing Then
                            fechaNacimiento = ""
                            ' A birth date that is missing or does not parse prints as an empty
                            ' string rather than failing the whole document.
                            If gobjPersonalDeFormatoUnico(fila).FechaNacimiento IsNot Nothing Then
                                If IsDate(gobjPersonalDeFormatoUnico(fila).FechaNacimiento.ToString) Then
                                    fechaConvertida = CDate(gobjPersonalDeFormatoUnico(fila).FechaNacimiento)
                                    fechaNacimiento = fechaConvertida.ToString("dd/MM/yyyy")
                                End If
                            End If
                            strTipoAcceso = ""
                            strTipoPersonal = ""
                            ' For tramite type "5" both catalog codes stay empty. For any other
                            ' type, Rows.Find looks up the person's type ids in FPrincipal's
                            ' catalog tables, which needs a primary key on those tables. An id
                            ' with no match also leaves its code empty.
                            If gobjFormatoUnico.TipoTramite <> "5" Then
                                fdrTipoPersonal = FPrincipal.DS_CATALOGOS.Tables("TIPOPERSONAL_ACCESO").Rows.Find(gobjPersonalDeFormatoUnico(fila).TipoPersonal)
                                If Not fdrTipoPersonal Is Nothing Then
                                    strTipoPersonal = fdrTipoPersonal("CODIGO").ToString
                                End If
                                fdrTipoPersonal = FPrincipal.DS_CATALOGOS.Tables("TIPOACCESO_PERSONAL").Rows.Find(gobjPersonalDeFormatoUnico(fila).TipoAcceso)
                                If Not fdrTipoPersonal Is Nothing Then
                                    strTipoAcceso = fdrTipoPersonal("CODIGO").ToString
                                End If
                            End If
                            ' The print row stores the catalog CODIGO values, whereas
                            ' crearDocumentoParaFirma stores NombreTipoPersonal and
                            ' NombreTipoAcceso in the same columns.
                            pDsDocumento.FORMATOUNICO_PERSONAL.AddFORMATOUNICO_PERSONALRow(CType(pdr(0), DS_doctoFormatoUnico.FORMATOUNICORow), gobjPersonalDeFormatoUnico(fila).Nid, _
                                gobjPersonalDeFormatoUnico(fila).TipoPersonal, strTipoPersonal, gobjPersonalDeFormatoUnico(fila).TipoAcceso, strTipoAcceso, gobjPersonalDeFormatoUnico(fila).Nss, _
                                gobjPersonalDeFormatoUnico(fila).Folio, fechaNacimiento, _
                                gobjPersonalDeFormatoUnico(fila).Rfc, gobjPersonalDeFormatoUnico(fila).Curp, _
                                gobjPersonalDeFormatoUnico(fila).Nombre, _
                                gobjPersonalDeFormatoUnico(fila).ApellidoPat, _
                                gobjPersonalDeFormatoUnico(fila).ApellidoMat, _
                                gobjPersonalDeFormatoUnico(fila).Credencial)

                            pDsDocumento.FORMATOUNICO_PERSONAL.AcceptChanges()
                            pdrc = pDsDocumento.FORMATOUNICO_PERSONAL.Select()

                            ' Each file row is keyed by document code, person Nid and file Nid,
                            ' and its last two columns are set to "" and Nothing here.
                            If gobjPersonalDeFormatoUnico(fila).Archivos IsNot Nothing Then
                                If gobjPersonalDeFormatoUnico(fila).Archivos.Length > 0 Then
                                    gobjArchivosPersonal = gobjPersonalDeFormatoUnico(fila).Archivos
                                    linAuxArch = gobjPersonalDeFormatoUnico(fila).Archivos.Length - 1
                                    For filaArch = 0 To linAuxArch
                                        If gobjArchivosPersonal(filaArch) IsNot Nothing Then
                                            pDsDocumento.FORMATOUNICO_PERSONAL_ARCHIVO.AddFORMATOUNICO_PERSONAL_ARCHIVORow(gobjDocumento.codigo, gobjPersonalDeFormatoUnico(fila).Nid.ToString, gobjArchivosPersonal(filaArch).Nid.ToString, gobjArchivosPersonal(filaArch).Nombre, gobjArchivosPersonal(filaArch).TipoArchivo, "", Nothing)
                                        End If

                                    Next
                                End If
                            End If

                        End If
                    Next
                End If
            End If
            ' Vehicles follow the same pattern as personnel but need no catalog lookup. The
            ' fechaNacimiento variable is reused to hold the policy expiry date string.
            If gobjFormatoUnico.Vehiculos IsNot Nothing Then
                If gobjFormatoUnico.Vehiculos.Length > 0 Then
                    gobVehiculosDeFormatoUnico = gobjFormatoUnico.Vehiculos
                    linAux = gobjFormatoUnico.Vehiculos.Length - 1
                    For fila = 0 To linAux
                        ' As with personnel, a null vehicle is skipped, and the policy date prints
                        ' empty when it is missing or unparseable.
                        If gobVehiculosDeFormatoUnico(fila) IsNot Nothing Then
                            fechaNacimiento = ""
                            If gobVehiculosDeFormatoUnico(fila).FechaVigenciaPoliza IsNot Nothing Then
                                If IsDate(gobVehiculosDeFormatoUnico(fila).FechaVigenciaPoliza.ToString) Then
                                    fechaConvertida = CDate(gobVehiculosDeFormatoUnico(fila).FechaVigenciaPoliza)
                                    fechaNacimiento = fechaConvertida.ToString("dd/MM/yyyy")
                                End If
                            End If
                            ' Brand and model names are taken from each vehicle object alongside
                            ' their ids.
                            pDsDocumento.FORMATOUNICO_VEHICULOS.AddFORMATOUNICO_VEHICULOSRow(CType(pdr(0), DS_doctoFormatoUnico.FORMATOUNICORow), gobVehiculosDeFormatoUnico(fila).Nid, _
                                gobVehiculosDeFormatoUnico(fila).NidMarca, _
                                gobVehiculosDeFormatoUnico(fila).NombreMarca, _
                                gobVehiculosDeFormatoUnico(fila).NidModelo, _
                                gobVehiculosDeFormatoUnico(fila).NombreModelo, _
                                gobVehiculosDeFormatoUnico(fila).Vin, _
                                gobVehiculosDeFormatoUnico(fila).Folio, _
                                fechaNacimiento, _
                                gobVehiculosDeFormatoUnico(fila).Poliza, _
                                gobVehiculosDeFormatoUnico(fila).Placa, _
                                gobVehiculosDeFormatoUnico(fila).Color, gobVehiculosDeFormatoUnico(fila).Observaciones)
                            pDsDocumento.FORMATOUNICO_VEHICULOS.AcceptChanges()
                            pdrc = pDsDocumento.FORMATOUNICO_VEHICULOS.Select()
                            If gobVehiculosDeFormatoUnico(fila).Archivos IsNot Nothing Then
                                If gobVehiculosDeFormatoUnico(fila).Archivos.Length > 0 Then
                                    gobjArchivosVehiculo = gobVehiculosDeFormatoUnico(fila).Archivos
                                    linAuxArch = gobVehiculosDeFormatoUnico(fila).Archivos.Length - 1
                                    For filaArch = 0 To linAuxArch
                                        If gobjArchivosVehiculo(filaArch) IsNot Nothing Then
                                            pDsDocumento.FORMATOUNICO_VEHICULO_ARCHIVO.AddFORMATOUNICO_VEHICULO_ARCHIVORow(gobjDocumento.codigo, gobVehiculosDeFormatoUnico(fila).Nid.ToString, gobjArchivosVehiculo(filaArch).Nid.ToString, gobjArchivosVehiculo(filaArch).Nombre, gobjArchivosVehiculo(filaArch).TipoArchivo, "", Nothing)

                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next

                End If
            End If

            ' Leaves every row Unchanged before the dataset is handed to the report.
            pDsDocumento.AcceptChanges()
            Return pDsDocumento
        Catch ex As Exception
            ' The exception is swallowed after the message, so imprimirDocumento sees only Nothing
            ' and its own catch is not reached for these errors.
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Builds a dataset from gobjFormatoUnico and writes it as XML to PAR_DIRECTORIOROOT\ORIGINAL\
    ''' followed by pArchivoOriginal, which &amp; converts to text. Unlike the print build, it keeps
    ''' raw field values. Dates pass unformatted, NidEmpresa fills both code columns even when it is
    ''' "0", the last two header columns are "" and Nothing, and no barcode file is made. On any
    ''' error, including a failed write, it shows the message and returns Nothing.
    ''' </summary>
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal As Object) As DataSet
        Dim pDsDocumento As New DS_doctoFormatoUnico
        Dim pdr() As DataRow
        Dim pdrc() As DataRow
        Dim linAux As Integer = 0
        Dim linAuxArch As Integer = 0
        Dim fila As Integer = 0
        Dim filaArch As Integer = 0
        Dim patenteFormatoUnico As String = ""
        Dim agenteAduanalFormatoUnico As String = ""
        Dim representanteLegalFormatoUnico As String = ""
        Try
            pDsDocumento.FORMATOUNICO_PERSONAL_ARCHIVO.Clear()
            pDsDocumento.FORMATOUNICO_PERSONAL_ARCHIVO.AcceptChanges()
            pDsDocumento.FORMATOUNICO_VEHICULO_ARCHIVO.Clear()
            pDsDocumento.FORMATOUNICO_VEHICULO_ARCHIVO.AcceptChanges()
            pDsDocumento.FORMATOUNICO_VEHICULOS.Clear()
            pDsDocumento.FORMATOUNICO_VEHICULOS.AcceptChanges()
            pDsDocumento.FORMATOUNICO_PERSONAL.Clear()
            pDsDocumento.FORMATOUNICO_PERSONAL.AcceptChanges()
            pDsDocumento.FORMATOUNICO.Clear()
            pDsDocumento.FORMATOUNICO.AcceptChanges()
            ' "N/D" is kept in this dataset, with "N/A" for agent and representative, instead of
            ' the blanks used for printing.
            If gobjFormatoUnico.Patente = "N/D" Then
                patenteFormatoUnico = "N/D"
                agenteAduanalFormatoUnico = "N/A"
                representanteLegalFormatoUnico = "N/A"
            Else
                patenteFormatoUnico = "Patente " + gobjFormatoUnico.Patente
                agenteAduanalFormatoUnico = "A.A. " + gobjFormatoUnico.NombreAgenteAduanal
                representanteLegalFormatoUnico = "Representante Legal " + gobjFormatoUnico.RepresentanteLegal
            End If
            ' Dates pass through unchanged, so the XML holds whatever gobjFormatoUnico carries. No
            ' parse check runs, and FechaEntrega is not replaced with Now here.
            pDsDocumento.FORMATOUNICO.AddFORMATOUNICORow(gobjDocumento.codigo, gobjDocumento.fechacreacion, gobjDocumento.nombre_usuario, gobjFormatoUnico.TipoSolicitudAcceso, _
             gobjFormatoUnico.NombreTipoSolicitudAcceso, gobjFormatoUnico.TipoTramite, gobjFormatoUnico.NombreTipoTramite, gobjFormatoUnico.TipoEmpresaAcceso, _
             gobjFormatoUnico.NombreTipoEmpresaAcceso, gobjFormatoUnico.NidAreaTrabajo, gobjFormatoUnico.NombreAreaTrabajo, gobjFormatoUnico.CantidadEntregada, _
             gobjFormatoUnico.NidEmpresa, gobjFormatoUnico.NidEmpresa, gobjFormatoUnico.FechaEntrega, gobjFormatoUnico.FechaActualizacion, _
             gobjFormatoUnico.FechaInicioVigencia, gobjFormatoUnico.FechaFinVigencia, gobjFormatoUnico.entregaCredencial, _
             patenteFormatoUnico, agenteAduanalFormatoUnico, gobjFormatoUnico.NombreAreaEspecifica, _
             gobjFormatoUnico.IDCredencialAcuseRecibo, gobjFormatoUnico.RazonSocialSolicitante, gobjFormatoUnico.EmpresaProveedora, gobjFormatoUnico.NombreAcuseRecibo, _
             gobjFormatoUnico.NombreResponsable, representanteLegalFormatoUnico, gobjFormatoUnico.MotivoActividad, gobjFormatoUnico.Observaciones, "", Nothing)

            pDsDocumento.FORMATOUNICO.AcceptChanges()
            pdr = pDsDocumento.FORMATOUNICO.Select()
            If gobjFormatoUnico.Personal IsNot Nothing Then
                If gobjFormatoUnico.Personal.Length > 0 Then
                    gobjPersonalDeFormatoUnico = gobjFormatoUnico.Personal
                    linAux = gobjFormatoUnico.Personal.Length - 1
                    For fila = 0 To linAux
                        If gobjPersonalDeFormatoUnico(fila) IsNot Nothing Then
                            ' Personnel rows take the type names and the raw FechaNacimiento
                            ' directly from the object, with no catalog lookup and no date check.
                            pDsDocumento.FORMATOUNICO_PERSONAL.AddFORMATOUNICO_PERSONALRow(CType(pdr(0), DS_doctoFormatoUnico.FORMATOUNICORow), gobjPersonalDeFormatoUnico(fila).Nid, _
                                gobjPersonalDeFormatoUnico(fila).TipoPersonal, gobjPersonalDeFormatoUnico(fila).NombreTipoPersonal, gobjPersonalDeFormatoUnico(fila).TipoAcceso, gobjPersonalDeFormatoUnico(fila).NombreTipoAcceso, gobjPersonalDeFormatoUnico(fila).Nss, gobjPersonalDeFormatoUnico(fila).Folio, gobjPersonalDeFormatoUnico(fila).FechaNacimiento, _
                                gobjPersonalDeFormatoUnico(fila).Rfc, gobjPersonalDeFormatoUnico(fila).Curp, _
                                gobjPersonalDeFormatoUnico(fila).Nombre, _
                                gobjPersonalDeFormatoUnico(fila).ApellidoPat, _
                                gobjPersonalDeFormatoUnico(fila).ApellidoMat, _
                                gobjPersonalDeFormatoUnico(fila).Credencial)
                            pDsDocumento.FORMATOUNICO_PERSONAL.AcceptChanges()
                            pdrc = pDsDocumento.FORMATOUNICO_PERSONAL.Select()

                            If gobjPersonalDeFormatoUnico(fila).Archivos IsNot Nothing Then
                                If gobjPersonalDeFormatoUnico(fila).Archivos.Length > 0 Then
                                    gobjArchivosPersonal = gobjPersonalDeFormatoUnico(fila).Archivos
                                    linAuxArch = gobjPersonalDeFormatoUnico(fila).Archivos.Length - 1
                                    For filaArch = 0 To linAuxArch
                                        If gobjArchivosPersonal(filaArch) IsNot Nothing Then
                                            pDsDocumento.FORMATOUNICO_PERSONAL_ARCHIVO.AddFORMATOUNICO_PERSONAL_ARCHIVORow(gobjDocumento.codigo, gobjPersonalDeFormatoUnico(fila).Nid.ToString, gobjArchivosPersonal(filaArch).Nid.ToString, gobjArchivosPersonal(filaArch).Nombre, gobjArchivosPersonal(filaArch).TipoArchivo, "", Nothing)
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next
                End If
            End If
            If gobjFormatoUnico.Vehiculos IsNot Nothing Then
                If gobjFormatoUnico.Vehiculos.Length > 0 Then
                    gobVehiculosDeFormatoUnico = gobjFormatoUnico.Vehiculos
                    linAux = gobjFormatoUnico.Vehiculos.Length - 1
                    For fila = 0 To linAux
                        If gobVehiculosDeFormatoUnico(fila) IsNot Nothing Then
                            pDsDocumento.FORMATOUNICO_VEHICULOS.AddFORMATOUNICO_VEHICULOSRow(CType(pdr(0), DS_doctoFormatoUnico.FORMATOUNICORow), gobVehiculosDeFormatoUnico(fila).Nid, _
                                gobVehiculosDeFormatoUnico(fila).NidMarca, _
                                gobVehiculosDeFormatoUnico(fila).NombreMarca, _
                                gobVehiculosDeFormatoUnico(fila).NidModelo, _
                                gobVehiculosDeFormatoUnico(fila).NombreModelo, _
                                gobVehiculosDeFormatoUnico(fila).Vin, gobVehiculosDeFormatoUnico(fila).Folio, gobVehiculosDeFormatoUnico(fila).FechaVigenciaPoliza, gobVehiculosDeFormatoUnico(fila).Poliza, gobVehiculosDeFormatoUnico(fila).Placa, _
                                gobVehiculosDeFormatoUnico(fila).Color, gobVehiculosDeFormatoUnico(fila).Observaciones)

                            pDsDocumento.FORMATOUNICO_VEHICULOS.AcceptChanges()
                            pdrc = pDsDocumento.FORMATOUNICO_VEHICULOS.Select()
                            If gobVehiculosDeFormatoUnico(fila).Archivos IsNot Nothing Then
                                If gobVehiculosDeFormatoUnico(fila).Archivos.Length > 0 Then
                                    gobjArchivosVehiculo = gobVehiculosDeFormatoUnico(fila).Archivos
                                    linAuxArch = gobVehiculosDeFormatoUnico(fila).Archivos.Length - 1
                                    For filaArch = 0 To linAuxArch
                                        If gobjArchivosVehiculo(filaArch) IsNot Nothing Then
                                            pDsDocumento.FORMATOUNICO_VEHICULO_ARCHIVO.AddFORMATOUNICO_VEHICULO_ARCHIVORow(gobjDocumento.codigo, gobVehiculosDeFormatoUnico(fila).Nid.ToString, gobjArchivosVehiculo(filaArch).Nid.ToString, gobjArchivosVehiculo(filaArch).Nombre, gobjArchivosVehiculo(filaArch).TipoArchivo, "", Nothing)

                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next

                End If
            End If
            ' Document-level files appear only in this build and get a 1-based sequence number as
            ' text, so the third entry of Archivos is numbered "3". A null entry is skipped but
            ' still uses its number, so the numbering can have gaps.
            If gobjFormatoUnico.Archivos IsNot Nothing Then
                If gobjFormatoUnico.Archivos.Length > 0 Then
                    gobjArchivos = gobjFormatoUnico.Archivos
                    linAux = gobjFormatoUnico.Archivos.Length - 1

                    For fila = 0 To linAux
                        If gobjArchivos(fila) IsNot Nothing Then
                            pDsDocumento.FORMATOUNICO_ARCHIVO.AddFORMATOUNICO_ARCHIVORow(CType(pdr(0), DS_doctoFormatoUnico.FORMATOUNICORow), (fila + 1).ToString, gobjArchivos(fila).nidarchivo, gobjArchivos(fila).nombrearchivo)
                        End If
                    Next
                End If

            End If
            pDsDocumento.AcceptChanges()
            With pDsDocumento
                ' WriteXml replaces any existing file of that name. Because it runs inside the
                ' Try, a write failure returns Nothing even though the dataset was fully built.
                .WriteXml(PAR_DIRECTORIOROOT + "\ORIGINAL\" & pArchivoOriginal)
                Return pDsDocumento
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function
#End Region

End Class
