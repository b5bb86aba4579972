' Builds the in-memory datasets used to produce a multiple-request document, reading everything
' from the shared gobjSolicitudMultiple request and the catalog dataset on the main form.
' crearDocumentoParaImpresion flattens the request into one header row plus goods-description rows
' for a printed layout, filling import or export columns according to Tipo_Maniobra.
' crearDocumentoParaFirma copies the request almost field for field into a header table with
' linked child tables, then writes the whole dataset as XML under the application's ORIGINAL
' folder. Both functions repoint the shared gobjSM* arrays to the request's current collections,
' and both return Nothing on any exception. The print path may write agent data back into the
' shared request, and later calls see it.
Imports DocuSign.DSPrepareEmbedded
Imports DocuSign.DSAbout
Imports DocuSign.DLL
Imports Sra = Shraga.DigitalCertificate
Imports VALMELIX.Shraga.DigitalCertificate


Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    'Declaración de objetos y colecciones


    '-----------------------------------------------------------------
    'Arma las tablas para la impresión sin firma electrónica
    '-----------------------------------------------------------------
    Private Function crearDocumentoParaImpresion(ByVal pstrFirma As String) As DataSet
        ' Locals for the print build; lbooUnaCarga and lbooUnContenedor later decide which of the
        ' three goods-description layouts is written to DESCMERCANCIA.
        Dim lintCont As Integer = 0
        Dim lstrPais_desc As String = ""
        Dim lstrPais_Dest As String = ""
        Dim ldrAgente As DataRow = Nothing
        Dim liSize As Integer = 0
        ' Set to True only when the first goods item's packaging resolves to "VEHICULO" and the
        ' request carries a vehicle array.
        Dim lbooUnaCarga As Boolean = False
        Dim lbooUnContenedor As Boolean = False
        Dim ldblCantidad As Double = 0.0
        Dim ldblPeso As Double = 0.0
        ' Gathers the non-zero deposit folios of the goods items as a comma-separated list, which
        ' is shown only in the container layout.
        Dim lstrFoliosDeposito As String = ""
        Dim lstrMarcas As String = ""
        Dim lstrImo As String = ""
        Dim lstrUn As String = ""
        Dim lstrPesoTotal As String = ""


        ' A fresh typed dataset for each call, so rows from a previous print never carry over.
        Dim ldsSolMult As New DS_AuxDoctoSolicitudMultiple

        Try
            ' Clearing and accepting first leaves both tables empty with no pending changes before
            ' the single header row and the description rows are added.
            ldsSolMult.IMPEXPEMISORRECEPTOR.Clear()
            ldsSolMult.IMPEXPEMISORRECEPTOR.AcceptChanges()
            ldsSolMult.DESCMERCANCIA.Clear()
            ldsSolMult.DESCMERCANCIA.AcceptChanges()

            ' Country names are resolved through the catalog for the discharge and destination
            ' ports; they feed different columns depending on whether the operation is an import
            ' or an export.
            lstrPais_desc = buscarPais(Mod_valmelix.FPrincipal.DS_CATALOGOS, _
                                           gobjSolicitudMultiple.Puerto_Descarga)
            lstrPais_Dest = buscarPais(Mod_valmelix.FPrincipal.DS_CATALOGOS, _
                                      gobjSolicitudMultiple.Puerto_Destino)

            ' VB evaluates And before Or, so this marks entry when Articulo is "1", or when
            ' Articulo is "3" with IdRecinto_Hasta "63" and a non-empty Folio_Entrada. For
            ' example, Articulo "3" with recinto "12" gives "". IIf evaluates every argument
            ' before choosing.
            Dim lstrEntrada As String = IIf(gobjSolicitudMultiple.Articulo.Equals("1") Or gobjSolicitudMultiple.Articulo.Equals("3") And gobjSolicitudMultiple.IdRecinto_Hasta.Equals("63") And gobjSolicitudMultiple.Folio_Entrada.ToString <> "", "X", "")
            ' The four markers are independent checkboxes: Articulo "5" marks both tool entry and
            ' tool exit, while "2" marks only exit.
            Dim lstrSalida As String = IIf(gobjSolicitudMultiple.Articulo.Equals("2"), "X", "")
            Dim lstrEntradaHerram As String = IIf(gobjSolicitudMultiple.Articulo.Equals("3") Or gobjSolicitudMultiple.Articulo.Equals("5"), "X", "")
            Dim lstrSalidaHerram As String = IIf(gobjSolicitudMultiple.Articulo.Equals("4") Or gobjSolicitudMultiple.Articulo.Equals("5"), "X", "")

            ' Agent data is fetched by Patente only when all three responsible fields are blank,
            ' so any value the user typed is never overwritten.
            If gobjSolicitudMultiple.Nombre_Responsable = "" And gobjSolicitudMultiple.Rfc_Responsable = "" And gobjSolicitudMultiple.Representante = "" And gobjSolicitudMultiple.Patente <> "" Then
                ldrAgente = buscarAgenteAduanal(Mod_valmelix.FPrincipal.DS_CATALOGOS, _
                                            gobjSolicitudMultiple.Patente)
                If Not ldrAgente Is Nothing Then
                    ' These assignments change the shared request object itself, so the filled-in
                    ' agent data also appears in later uses of gobjSolicitudMultiple, such as the
                    ' signing dataset.
                    gobjSolicitudMultiple.Nombre_Responsable = ldrAgente("NOM_AGENTE")
                    gobjSolicitudMultiple.Rfc_Responsable = ldrAgente("RFC")
                    gobjSolicitudMultiple.Representante = ldrAgente("REPRESENTANTE")
                End If
            End If

            ' The printed date prefers Fecha_actualizacion when it is present and non-empty;
            ' otherwise Fecha_Solicitud is kept. The string value is converted implicitly to Date
            ' on assignment.
            Dim ldtmFechaSolicitud As Date = gobjSolicitudMultiple.Fecha_Solicitud
            If Not gobjSolicitudMultiple.Fecha_actualizacion Is Nothing Then
                If gobjSolicitudMultiple.Fecha_actualizacion <> "" Then
                    ldtmFechaSolicitud = gobjSolicitudMultiple.Fecha_actualizacion
                End If
            End If

            ' From here on the shared gobjSMMercancias points at this request's goods array. Only
            ' the first item's packaging and description are used for the header.
            gobjSMMercancias = gobjSolicitudMultiple.Mercancias

            ' buscarEmbalaje returns a packaging description from the catalog. That text is
            ' compared with "VEHICULO" below and is appended to the quantity shown on the print.
            Dim lstrEmbalaje As String = buscarEmbalaje(Mod_valmelix.FPrincipal.DS_CATALOGOS, gobjSMMercancias(0).Embalaje)
            Dim lstrDescMercancia As String = gobjSMMercancias(0).DescMercancia


            ' In vehicle mode the quantity is the number of vehicle slots and the weight is the
            ' sum of the non-null vehicles' Peso.
            If lstrEmbalaje = "VEHICULO" And Not gobjSolicitudMultiple.Vehiculos Is Nothing Then
                lstrMarcas = gobjSMMercancias(0).Marcas
                lbooUnaCarga = True
                gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                ldblPeso = 0
                ' liSize is the last index, so the loop covers every slot and null entries are
                ' skipped when the weight is summed.
                liSize = gobjSMVehiculos.Length - 1

                For lintCont = 0 To liSize
                    If Not gobjSMVehiculos(lintCont) Is Nothing Then
                        ldblPeso = ldblPeso + gobjSMVehiculos(lintCont).Peso
                    End If
                Next
                ' Quantity equals the array length. For example, a three-element vehicle array
                ' gives 3, even if one slot is Nothing.
                ldblCantidad = liSize + 1
            ElseIf Not gobjSolicitudMultiple.Mercancias Is Nothing Then
                If gobjSolicitudMultiple.Mercancias.Length > 0 Then
                    gobjSMMercancias = gobjSolicitudMultiple.Mercancias

                    liSize = gobjSolicitudMultiple.Mercancias.Length - 1
                    For lintCont = 0 To liSize
                        If Not gobjSMMercancias(lintCont) Is Nothing Then
                            ldblCantidad = ldblCantidad + gobjSMMercancias(lintCont).Cantidad
                        End If
                    Next
                End If
            End If

            ' Despite its name, this text is the quantity followed by the packaging description.
            ' For example, 15 items packed as "CAJA" give "15 CAJA".
            lstrPesoTotal = ldblCantidad.ToString + " " + lstrEmbalaje
            ' The IMO and UN values come from the first goods item only and are repeated on every
            ' description row.
            lstrImo = gobjSMMercancias(0).Imo
            lstrUn = gobjSMMercancias(0).Un

            ' Each import column gets its value only when Tipo_Maniobra is "I", and each export
            ' column only when it is "E"; any other code leaves both sets blank. Pedimento is
            ' placed according to Articulo "1" or "2". For exports the folio column reads, for
            ' example, "100 - Prog : 7" when Folio_Entrada is "100" and Folio_Programacion is "7";
            ' otherwise it shows gobjDocumento.codigo. The date is printed as dd/MM/yyyy.
            ldsSolMult.IMPEXPEMISORRECEPTOR.AddIMPEXPEMISORRECEPTORRow(IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Nombre_Buque, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Id_mcia, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Nombre_Puerto_Descarga, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), lstrPais_desc, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Cliente, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Direccion, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Ciudad, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Rfc, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Registro, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Vid, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Nombre_Buque, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Booking, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Nombre_Puerto_Destino, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Cliente, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Direccion, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Ciudad, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Rfc, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.FEta, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Registro, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Vid, ""), _
                                                                        gobjSolicitudMultiple.Nombre_IdRecinto_Desde, _
                                                                        gobjSolicitudMultiple.Nombre_IdRecinto_Hasta, _
                                                                        "Control Automatizado VALMELIX", _
                                                                        gobjSolicitudMultiple.Nombre_Responsable, _
                                                                        gobjSolicitudMultiple.Patente, _
                                                                        gobjSolicitudMultiple.Rfc_Responsable, _
                                                                        gobjSolicitudMultiple.Representante, "", "", "", "", "", "", gobjSolicitudMultiple.DC_emp_aduanal + " " + gobjSolicitudMultiple.Emp_aduanal, _
                                                                        "", _
                                                                        gobjSolicitudMultiple.Linea_Trans, gobjSolicitudMultiple.Chofer, gobjSolicitudMultiple.Placas, gobjSolicitudMultiple.No_Economico, gobjSolicitudMultiple.No_Licencia, lstrPais_Dest, _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Cp, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Cp, ""), _
                                                                        gobjSolicitudMultiple.Fecha_Solicitud, _
                                                                        IIf(gobjSolicitudMultiple.Articulo.Equals("1"), gobjSolicitudMultiple.Pedimento, ""), _
                                                                        IIf(gobjSolicitudMultiple.Articulo.Equals("2"), gobjSolicitudMultiple.Pedimento, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.FEta, ""), gobjSolicitudMultiple.Regimen, _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), gobjSolicitudMultiple.Regimen, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Nombre_Puerto_Descarga, ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), lstrPais_Dest, ""), "", _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("I"), "X", ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), "X", ""), _
                                                                        IIf(gobjSolicitudMultiple.Tipo_Maniobra.Equals("E"), gobjSolicitudMultiple.Folio_Entrada & "" & IIf(gobjSolicitudMultiple.Folio_Programacion = "", "", " - Prog : " & gobjSolicitudMultiple.Folio_Programacion), gobjDocumento.codigo), ldtmFechaSolicitud.ToString("dd/MM/yyyy"), lstrEntrada, lstrEntradaHerram, lstrSalida, lstrSalidaHerram, lstrPesoTotal, _
                                                                        lstrDescMercancia, _
                                                                        gobjSolicitudMultiple.Pedimento, gobjSolicitudMultiple.Nombre_Responsable)
            ' After this call the header table holds exactly one row.
            ldsSolMult.IMPEXPEMISORRECEPTOR.AcceptChanges()

            ' Containers take priority over vehicles and plain goods. If any container exists, the
            ' container layout is used, even in vehicle mode.
            If Not gobjSolicitudMultiple.Contenedores Is Nothing Then
                If gobjSolicitudMultiple.Contenedores.Length > 0 Then
                    lbooUnContenedor = True
                End If
            End If

            ' The inner null and length checks repeat the test that already set lbooUnContenedor,
            ' so they always pass here.
            If lbooUnContenedor Then
                If Not gobjSolicitudMultiple.Contenedores Is Nothing Then
                    If gobjSolicitudMultiple.Contenedores.Length > 0 Then
                        lstrFoliosDeposito = ""
                        ' Deposit folios are read from the goods items, not from the containers,
                        ' yet they are shown on every container row.
                        gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                        liSize = gobjSolicitudMultiple.Mercancias.Length - 1
                        For lintCont = 0 To liSize
                            If Not gobjSMMercancias(lintCont) Is Nothing Then
                                ' Prefixing "0" makes an empty folio parse as 0 so it is skipped,
                                ' while "12" becomes "012" and parses as 12. Non-numeric text
                                ' raises an exception, which the outer Catch handles.
                                If CInt("0" & gobjSMMercancias(lintCont).FolioDeposito) > 0 Then
                                    lstrFoliosDeposito = lstrFoliosDeposito & gobjSMMercancias(lintCont).FolioDeposito & ","
                                End If
                            End If
                        Next
                        ' The trailing comma is trimmed and a label added. For example, "12,15,"
                        ' becomes "FOLIO(s): 12,15". With no folios the string stays empty.
                        If Len(lstrFoliosDeposito) > 0 Then
                            lstrFoliosDeposito = Mid(lstrFoliosDeposito, 1, Len(lstrFoliosDeposito) - 1)
                            lstrFoliosDeposito = "FOLIO(s): " & lstrFoliosDeposito
                        End If

                        gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                        ' The first pass over the containers computes the grand total, because
                        ' every row added in the second pass repeats that total.
                        liSize = gobjSMContenedores.Length - 1
                        ldblPeso = 0
                        For lintCont = 0 To liSize
                            If Not gobjSMContenedores(lintCont) Is Nothing Then
                                ' Gross weight per container is Peso plus Tara, both converted
                                ' with CDbl. For example, (1000+200) plus (500+100) gives 1800.
                                ldblPeso = ldblPeso + (CDbl(gobjSMContenedores(lintCont).Peso) + CDbl(gobjSMContenedores(lintCont).Tara))
                            End If

                        Next
                        ' Only non-null containers produce rows, so the row count can be smaller
                        ' than the array length.
                        For lintCont = 0 To liSize
                            If Not gobjSMContenedores(lintCont) Is Nothing Then
                                ' Each row carries its own gross weight (1200 in the example
                                ' above) next to the grand total (1800) and the shared folio
                                ' label.
                                ldsSolMult.DESCMERCANCIA.AddDESCMERCANCIARow(gobjSMContenedores(lintCont).NumCont, _
                                                                                    gobjSMContenedores(lintCont).Capacidad, _
                                                                                    gobjSMContenedores(lintCont).Sello, _
                                                                                    gobjSMContenedores(lintCont).Peso, _
                                                                                    gobjSMContenedores(lintCont).Tara, _
                                                                                    (CDbl(gobjSMContenedores(lintCont).Peso) + CDbl(gobjSMContenedores(lintCont).Tara)).ToString, _
                                                                                    gobjSMContenedores(lintCont).TipoM3, _
                                                                                    lstrImo, _
                                                                                    lstrUn, _
                                                                                    ldblPeso.ToString, lstrFoliosDeposito)
                                ' Accepting after each add marks the row Unchanged immediately, so
                                ' the returned dataset has no pending inserts.
                                ldsSolMult.DESCMERCANCIA.AcceptChanges()
                            End If
                        Next
                    End If
                End If

            ElseIf lbooUnaCarga Then
                ' The vehicle layout writes one summary row: the first goods item's Marcas and the
                ' summed vehicle weight, used both as the row weight and as the total.
                ldsSolMult.DESCMERCANCIA.AddDESCMERCANCIARow(lstrMarcas, _
                                                                "", _
                                                                "", _
                                                                ldblPeso.ToString, _
                                                                "", _
                                                                "", _
                                                                "", _
                                                                lstrImo, _
                                                                lstrUn, _
                                                                ldblPeso.ToString, _
                                                                "")
                ldsSolMult.DESCMERCANCIA.AcceptChanges()
            ElseIf Not gobjSolicitudMultiple.Mercancias Is Nothing Then
                ' The plain-goods layout writes one row per non-null item, with that item's Peso
                ' used as both the row weight and the total column.
                If gobjSolicitudMultiple.Mercancias.Length > 0 Then
                    gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                    liSize = gobjSolicitudMultiple.Mercancias.Length - 1
                    For lintCont = 0 To liSize
                        If Not gobjSMMercancias(lintCont) Is Nothing Then
                            ' Columns that only apply to containers (capacity, seal, tare, gross
                            ' weight, type, folios) are left blank here.
                            ldsSolMult.DESCMERCANCIA.AddDESCMERCANCIARow(gobjSMMercancias(lintCont).Marcas, _
                                                              "", _
                                                              "", _
                                                              gobjSMMercancias(lintCont).Peso, _
                                                              "", _
                                                              "", _
                                                              "", _
                                                              lstrImo, _
                                                              lstrUn, _
                                                              gobjSMMercancias(lintCont).Peso, _
                                                              "")
                            ldsSolMult.DESCMERCANCIA.AcceptChanges()
                        End If
                    Next
                End If
            End If

            ' A final AcceptChanges across the whole dataset leaves it with no pending changes for
            ' the report that consumes it.
            ldsSolMult.AcceptChanges()

            Return ldsSolMult
        Catch ex As Exception
            ' Any failure is reported to the user with its message, and the caller receives
            ' Nothing instead of a partial dataset.
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function


    '-----------------------------------------------------------------
    'Arma las tablas para enviarlas a firmar
    '-----------------------------------------------------------------
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal) As DataSet
        ' Builds the signing dataset: one SOLMULTIPLE header row, plus child rows for containers,
        ' vehicles, goods, warehouse movements and rectifications, all tied to that header.
        Dim ldsSolMult As New DS_doctoSolicitudMultiple
        ' Holds the result of Select on the header table, so that each child Add can receive the
        ' typed header row as its parent.
        Dim ldrSolMult As DataRow() = Nothing

        Dim liSize As Integer = 0
        Dim lintCont As Integer = 0
        Dim lstrCveEmbalaje As String = ""

        Try
            ' Child tables are cleared before SOLMULTIPLE, and each table is accepted so that it
            ' starts empty with no pending changes.
            ldsSolMult.CONTENEDORES.Clear()
            ldsSolMult.CONTENEDORES.AcceptChanges()
            ldsSolMult.MERCANCIAS.Clear()
            ldsSolMult.MERCANCIAS.AcceptChanges()
            ldsSolMult.VEHICULOS.Clear()
            ldsSolMult.VEHICULOS.AcceptChanges()
            ldsSolMult.ALMACENES.Clear()
            ldsSolMult.ALMACENES.AcceptChanges()
            ldsSolMult.RECTIFICACIONES.Clear()
            ldsSolMult.RECTIFICACIONES.AcceptChanges()
            ldsSolMult.SOLMULTIPLE.Clear()
            ldsSolMult.SOLMULTIPLE.AcceptChanges()

            ' The header copies document metadata (code, creation date, user) and the raw request
            ' fields unchanged. Unlike the print build, nothing here depends on Tipo_Maniobra or
            ' Articulo.
            ldsSolMult.SOLMULTIPLE.AddSOLMULTIPLERow(gobjDocumento.codigo, gobjDocumento.fechacreacion, gobjDocumento.nombre_usuario, _
                                                        gobjSolicitudMultiple.Tipo_Maniobra, gobjSolicitudMultiple.Estado, gobjSolicitudMultiple.Articulo, _
                                                        gobjSolicitudMultiple.Fecha_Solicitud, gobjSolicitudMultiple.Folio_Entrada, gobjSolicitudMultiple.Fecha_Entrada, _
                                                        gobjSolicitudMultiple.Puerto_Destino, gobjSolicitudMultiple.Nombre_Puerto_Destino, gobjSolicitudMultiple.Puerto_Descarga, _
                                                        gobjSolicitudMultiple.Nombre_Puerto_Descarga, gobjSolicitudMultiple.Buque, gobjSolicitudMultiple.Nombre_Buque, gobjSolicitudMultiple.Patente, _
                                                        gobjSolicitudMultiple.Rectificado, gobjSolicitudMultiple.Fecha_Rectificacion, gobjSolicitudMultiple.Folio_Programacion, gobjSolicitudMultiple.Fecha_Programacion, _
                                                        gobjSolicitudMultiple.Pedimento, gobjSolicitudMultiple.Regimen, gobjSolicitudMultiple.FEta, gobjSolicitudMultiple.Booking, gobjSolicitudMultiple.Vid, _
                                                        gobjSolicitudMultiple.Id_mcia, gobjSolicitudMultiple.Registro, _
                                                        gobjSolicitudMultiple.Cliente, gobjSolicitudMultiple.Rfc, gobjSolicitudMultiple.Direccion, gobjSolicitudMultiple.Ciudad, _
                                                        gobjSolicitudMultiple.Cp, _
                                                        gobjSolicitudMultiple.IdRecinto_Desde, gobjSolicitudMultiple.Nombre_IdRecinto_Desde, _
                                                        gobjSolicitudMultiple.IdRecinto_Hasta, gobjSolicitudMultiple.Nombre_IdRecinto_Hasta, _
                                                        gobjSolicitudMultiple.Linea_Trans, gobjSolicitudMultiple.Chofer, gobjSolicitudMultiple.Placas, gobjSolicitudMultiple.No_Economico, gobjSolicitudMultiple.No_Licencia, _
                                                        gobjSolicitudMultiple.DC_emp_aduanal, gobjSolicitudMultiple.Emp_aduanal, gobjSolicitudMultiple.Rfc_Responsable, gobjSolicitudMultiple.Nombre_Responsable, gobjSolicitudMultiple.Representante)
            ' Only one header row is ever added, so ldrSolMult(0) below is always that row.
            ldsSolMult.SOLMULTIPLE.AcceptChanges()
            ' Select with no filter returns all rows in the table, which here means the single
            ' header row.
            ldrSolMult = ldsSolMult.SOLMULTIPLE.Select()

            ' Every child section follows the same pattern: skip a null or empty array, repoint
            ' the shared gobjSM* array, then add one row per non-null element.
            If Not gobjSolicitudMultiple.Contenedores Is Nothing Then
                If gobjSolicitudMultiple.Contenedores.Length > 0 Then
                    gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                    liSize = gobjSolicitudMultiple.Contenedores.Length - 1
                    For lintCont = 0 To liSize
                        If Not gobjSMContenedores(lintCont) Is Nothing Then
                            ' Passing the header row as the first argument links each container
                            ' row to the request in the typed dataset's relation.
                            ldsSolMult.CONTENEDORES.AddCONTENEDORESRow(CType(ldrSolMult(0), DS_doctoSolicitudMultiple.SOLMULTIPLERow), _
                                gobjSMContenedores(lintCont).Ptda, _
                                gobjSMContenedores(lintCont).Trafico, _
                                gobjSMContenedores(lintCont).Sello, _
                                gobjSMContenedores(lintCont).Tara, _
                                gobjSMContenedores(lintCont).Capacidad, _
                                gobjSMContenedores(lintCont).Estado, _
                                gobjSMContenedores(lintCont).TipoM3, _
                                gobjSMContenedores(lintCont).Peso)
                            ldsSolMult.CONTENEDORES.AcceptChanges()
                        End If
                    Next
                End If
            End If
            ' Vehicles are exported whenever present, independently of the packaging check used in
            ' the print build.
            If Not gobjSolicitudMultiple.Vehiculos Is Nothing Then
                If gobjSolicitudMultiple.Vehiculos.Length > 0 Then
                    gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                    liSize = gobjSolicitudMultiple.Vehiculos.Length - 1
                    For lintCont = 0 To liSize
                        If Not gobjSMVehiculos(lintCont) Is Nothing Then
                            ' Each vehicle row stores Ptda, Vin, Marca, Modelo and Peso under the
                            ' same header row.
                            ldsSolMult.VEHICULOS.AddVEHICULOSRow(CType(ldrSolMult(0), DS_doctoSolicitudMultiple.SOLMULTIPLERow), _
                                gobjSMVehiculos(lintCont).Ptda, _
                                gobjSMVehiculos(lintCont).Vin, _
                                gobjSMVehiculos(lintCont).Marca, _
                                gobjSMVehiculos(lintCont).Modelo, _
                                gobjSMVehiculos(lintCont).Peso)
                            ldsSolMult.VEHICULOS.AcceptChanges()
                        End If
                    Next
                End If
            End If
            ' Goods rows keep both the raw Embalaje code and its catalog description, looked up
            ' again for each item.
            If Not gobjSolicitudMultiple.Mercancias Is Nothing Then
                If gobjSolicitudMultiple.Mercancias.Length > 0 Then
                    gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                    liSize = gobjSolicitudMultiple.Mercancias.Length - 1
                    For lintCont = 0 To liSize
                        If Not gobjSMMercancias(lintCont) Is Nothing Then
                            ' The lookup runs per item, so goods with different packaging each get
                            ' their own description.
                            lstrCveEmbalaje = buscarEmbalaje(Mod_valmelix.FPrincipal.DS_CATALOGOS, gobjSMMercancias(lintCont).Embalaje)
                            ' All goods fields are copied unchanged, including FolioDeposito; here
                            ' it is not filtered or joined the way the print build does.
                            ldsSolMult.MERCANCIAS.AddMERCANCIASRow(CType(ldrSolMult(0), DS_doctoSolicitudMultiple.SOLMULTIPLERow), _
                                gobjSMMercancias(lintCont).Ptda, _
                                gobjSMMercancias(lintCont).Embalaje, _
                                lstrCveEmbalaje, _
                                gobjSMMercancias(lintCont).Marcas, _
                                gobjSMMercancias(lintCont).DescMercancia, _
                                gobjSMMercancias(lintCont).Cantidad, _
                                gobjSMMercancias(lintCont).Peso, _
                                gobjSMMercancias(lintCont).Imo, _
                                gobjSMMercancias(lintCont).Voluminoso, _
                                gobjSMMercancias(lintCont).Un, _
                                gobjSMMercancias(lintCont).FolioDeposito)
                            ldsSolMult.MERCANCIAS.AcceptChanges()
                        End If
                    Next
                End If
            End If
            ' Warehouse movements appear only in the signing dataset; the print build never reads
            ' them.
            If Not gobjSolicitudMultiple.MovAlmacenes Is Nothing Then
                If gobjSolicitudMultiple.MovAlmacenes.Length > 0 Then
                    gobjSMMovAlmacenes = gobjSolicitudMultiple.MovAlmacenes
                    liSize = gobjSolicitudMultiple.MovAlmacenes.Length - 1
                    For lintCont = 0 To liSize
                        If Not gobjSMMovAlmacenes(lintCont) Is Nothing Then
                            ldsSolMult.ALMACENES.AddALMACENESRow(CType(ldrSolMult(0), DS_doctoSolicitudMultiple.SOLMULTIPLERow), _
                                gobjSMMovAlmacenes(lintCont).Ptda, _
                                gobjSMMovAlmacenes(lintCont).Tipo_Mov, _
                                gobjSMMovAlmacenes(lintCont).Cve_Concepto, _
                                gobjSMMovAlmacenes(lintCont).Numero_Mov, _
                                gobjSMMovAlmacenes(lintCont).Cantidad, _
                                gobjSMMovAlmacenes(lintCont).Peso, _
                                gobjSMMovAlmacenes(lintCont).Muelle, _
                                gobjSMMovAlmacenes(lintCont).Almacen, _
                                gobjSMMovAlmacenes(lintCont).Area, _
                                gobjSMMovAlmacenes(lintCont).Maniobrista)
                            ldsSolMult.ALMACENES.AcceptChanges()
                        End If
                    Next
                End If
            End If
            ' Rectifications are likewise exported only here, each with its own date and
            ' observations.
            If Not gobjSolicitudMultiple.Rectificaciones Is Nothing Then
                If gobjSolicitudMultiple.Rectificaciones.Length > 0 Then
                    gobjSMRectificaciones = gobjSolicitudMultiple.Rectificaciones
                    liSize = gobjSolicitudMultiple.Rectificaciones.Length - 1
                    For lintCont = 0 To liSize
                        If Not gobjSMRectificaciones(lintCont) Is Nothing Then
                            ' Each rectification row links to the header and stores Ptda,
                            ' Fecha_rec and Observaciones.
                            ldsSolMult.RECTIFICACIONES.AddRECTIFICACIONESRow(CType(ldrSolMult(0), DS_doctoSolicitudMultiple.SOLMULTIPLERow), _
                                gobjSMRectificaciones(lintCont).Ptda, _
                                gobjSMRectificaciones(lintCont).Fecha_rec, _
                                gobjSMRectificaciones(lintCont).Observaciones)
                            ldsSolMult.RECTIFICACIONES.AcceptChanges()
                        End If
                    Next
                End If
            End If
            ' The dataset must be fully built and accepted before WriteXml, so that the file
            ' written on disk matches what is returned.
            ldsSolMult.AcceptChanges()
            ' The file goes to the ORIGINAL subfolder of the application's startup path, named by
            ' pArchivoOriginal. If the folder is missing or the write fails, control jumps to the
            ' Catch.
            ldsSolMult.WriteXml(Application.StartupPath & "\ORIGINAL\" & pArchivoOriginal)


            ' The caller receives the same dataset that was written to disk.
            Return ldsSolMult
        Catch ex As Exception
            ' Unlike the print build, failures here show no message; the caller sees only Nothing
            ' and must check for it.
            Return Nothing
        End Try
    End Function


End Class
