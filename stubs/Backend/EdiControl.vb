' Stand-in for the port's business server: the EdiControl service (namespace http://wslogica/, data types in
' http://wsclases, the user types in http://wslogica/), as 010's WSEDIV2Control.EdiControl proxy calls it.
Public Module EdiControl

    Private ReadOnly NsLogica As XNamespace = "http://wslogica/"

    Public Function Atender(ByVal p As Peticion) As Object
        Select Case p.Operacion
            Case "ValidaUsuarios"
                Try
                    Return ValidaUsuarios(mdlGenerales.DesEncriptado(p.P("sUsuario"), ""), mdlGenerales.DesEncriptado(p.P("sPassword"), ""))
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is System.Security.Cryptography.CryptographicException
                    Return Nothing
                End Try
            Case "ValidaVersion" : Return ValidaVersion(p.P("pVersion"))
            Case "EncabezadoDocumento"
                p.Cambio = True
                Dim d As XElement = Documentos.Crear(p.P("pTipo_documento"), p.P("pNidempresa"), p.P("pNidUsuario"), p.P("pNidempresadestino"))
                Return If(d Is Nothing, Nothing, Encabezado(d))
            Case "ModificacionAlaProgramacionDocumento", "SamM3Documento", "IncidenciaPagoDocumento", "AvisoArriboDocumento"
                p.Cambio = True
                Dim cuerpo As XElement = p.E(If(p.E("pModProgramacion"), If(p.E("pSamM3"), If(p.E("pIncidenciaPago"), p.E("pAvisoArribo"))))?.Name.LocalName)
                Return Documentos.Guardar(cuerpo, p.P("pTransaccion"), p.P("pNidempresa"), p.P("pNidUsuario"))
            Case "ModificacionAlaProgramacionConsulta", "SamM3Consulta", "IncidenciaPagoConsulta", "AvisoArriboConsulta"
                Return CuerpoParaRespuesta(p.P("pNidDocumento"))
            Case "ControlDeFlujos"
                p.Cambio = True
                Return Documentos.Flujo(p.P("pNidempresa"), p.P("pNidUsuario"), p.P("pNidDocumento"), p.P("pRechazo"), p.P("pObservacionRechazo"))
            Case "Autoasignaciones"
                p.Cambio = True
                Return Documentos.Asignar(p.P("pNidempresa"), p.P("pNidUsuario"), p.P("pNidDocumento"))
            Case "IncidenciasConsulta" : Return Incidencias(p.P("pNidDocumento"))
            Case "ObtieneDocumentos" : Return ObtieneDocumentos(p.E("pUsuario"), p.E("pFiltro"))
            Case "ArchivoFirmado"
                p.Cambio = True
                Return ArchivoFirmado(p)
            Case "ObtieneMercancia" : Return ObtieneMercancia(p.E("pFiltro"))
            Case "ObtieneEstadoDeCuenta" : Return EstadoDeCuenta(p.Lista("pMercancia"), p.P("pTipoDeServicio"))
            Case "SolEntrada_FoliosTramitados" : Return FoliosTramitados(p)
        End Select
        Throw New NotSupportedException("EdiControl." & p.Operacion & " no está en este servidor")
    End Function

    ''' <summary>
    ''' The user's company, roles and permissions; every string encoded with Encriptado(x, "") as
    ''' mdlGenerales.DesEncriptaClaseValidaUsuario decodes it. A wrong user or password (or one not sent through
    ''' Encriptado) answers nil, which FrmLogin reports as an access failure.
    ''' </summary>
    Private Function ValidaUsuarios(ByVal usuario As String, ByVal clave As String) As XElement
        Dim u As XElement = Tabla("usuarios").FirstOrDefault(Function(r) String.Equals(r.@usuario, usuario, StringComparison.OrdinalIgnoreCase) AndAlso r.@password = clave AndAlso r.@activo <> "0")
        If u Is Nothing Then Return Nothing
        Dim e As XElement = Datos.Empresa(u.@empresa)
        Dim rolUsuario = Function(nombre As String, valor As String) Obj(NsLogica + nombre, NsLogica, "nidpermisos nidusuarios", Function(c) If(c = "nidpermisos", Cif(valor), Cif(u.@nid)))
        Dim valores As New Dictionary(Of String, Object) From {
            {"patente", Cif(e.@patente)}, {"sip_naviera", Cif(e.@sip_naviera)}, {"NEmpresa", Cif(e.@nombre)}, {"pass", ""},
            {"usuarioPermisos", Lista(u.@permisos).Select(Function(x) rolUsuario("usuarioPermisos", x))},
            {"DEmpresaRol", Lista(e.@roles).Select(Function(x) Obj(NsLogica + "DEmpresaRol", NsLogica, "nidrol nidempresa", Function(c) If(c = "nidrol", Cif(x), Cif(e.@nid))))},
            {"usuario", Cif(u.@usuario)}, {"NUsuario", Cif(NombreUsuario(u.@nid))}, {"sip_controlaccesos", Cif(e.@sip_controlaccesos)},
            {"recinto", Cif(e.@recinto)}, {"DUsuarioRol", Lista(u.@roles).Select(Function(x) rolUsuario("DUsuarioRol", x))},
            {"sip_maniobrista", Cif(e.@sip_maniobrista)}, {"nidempresa", Cif(e.@nid)}, {"nidusuario", Cif(u.@nid)}}
        Return Obj("r", NsLogica, "patente sip_naviera NEmpresa pass usuarioPermisos DEmpresaRol usuario NUsuario sip_controlaccesos recinto DUsuarioRol sip_maniobrista nidempresa nidusuario", Function(c) valores(c))
    End Function

    ''' <summary>"1" when the client's version is at least the minimum the configuration asks for, else "0".</summary>
    Public Function ValidaVersion(ByVal version As String) As String
        Dim minima As Version = New Version(If(CStr(Seccion("configuracion").@versionminima), "0.0"))
        Dim actual As Version = Nothing
        Return If(System.Version.TryParse(If(version, ""), actual) AndAlso actual >= minima, "1", "0")
    End Function

    Private Function Incidencias(ByVal nid As String) As List(Of XElement)
        Dim d As XElement = Documento(nid)
        If d Is Nothing Then Return New List(Of XElement)
        Return d.Elements("incidencia").Select(Function(i) Obj("r", NsClases, "NID FEMISION DESCRIPCION EMISOR LOGIN DESCINC NUSUARIO",
            Function(c)
                Select Case c
                    Case "NID" : Return i.@nid
                    Case "FEMISION" : Return i.@fecha
                    Case "DESCRIPCION" : Return NombreEstado(i.@estado)
                    Case "EMISOR" : Return NombreEmpresa(i.@empresa)
                    Case "LOGIN" : Return If(CStr(Datos.Usuario(i.@usuario)?.@usuario), "")
                    Case "DESCINC" : Return i.@texto
                    Case Else : Return NombreUsuario(i.@usuario)
                End Select
            End Function)).ToList()
    End Function

    ''' <summary>Headers of the documents a company sees (DatosFiltro.Empresa, else the user's): dates, type, code, state, event.</summary>
    Private Function ObtieneDocumentos(ByVal usuario As XElement, ByVal filtro As XElement) As List(Of XElement)
        Dim empresa As String = If(String.IsNullOrEmpty(Valor(filtro, "Empresa")), Valor(usuario, "nidempresa"), Valor(filtro, "Empresa"))
        Return Visibles(empresa, Valor(filtro, "Evento"), Valor(filtro, "Administrador")).Where(Function(d)
                   Return Contiene(d.@codigo, Valor(filtro, "Codigo")) AndAlso
                          (String.IsNullOrEmpty(Valor(filtro, "TipoDocumento")) OrElse d.@tipo = Valor(filtro, "TipoDocumento")) AndAlso
                          (String.IsNullOrEmpty(Valor(filtro, "Estado")) OrElse d.@estado = Valor(filtro, "Estado")) AndAlso
                          EnRango(d.@fecha, Valor(filtro, "finicio"), Valor(filtro, "ffin"))
               End Function).Select(AddressOf Encabezado).ToList()
    End Function

    ''' <summary>
    ''' Stores an attachment ("A") or the signed zip ("F") of a document and answers the server's seal: the
    ''' SHA-256 of the file, its number and the time. pCifrado must be Encriptado(key, document nid), as both
    ''' callers send it; otherwise nil (no seal).
    ''' </summary>
    Private Function ArchivoFirmado(ByVal p As Peticion) As Byte()
        Dim d As XElement = Documento(p.P("pNidDocumento"))
        Dim contenido() As Byte = If(p.P("pArchivo") Is Nothing, Nothing, Convert.FromBase64String(p.P("pArchivo")))
        If d Is Nothing OrElse contenido Is Nothing Then Return Nothing
        Try
            mdlGenerales.DesEncriptado(p.P("pCifrado"), d.@nid)
        Catch ex As Exception
            Return Nothing
        End Try
        Dim nid As Long = GuardarAnexo(contenido)
        ' The screens send their whole attachment list again on each update: a file of the same name replaces the one stored.
        If p.P("pTipoArchivo") = "A" Then d.Elements("archivo").Where(Function(a) a.@tipo = "A" AndAlso a.@nombre = If(p.P("pNombre"), "")).Remove()
        ' A SAM M3 message's file ("A") is the message itself: its body names it (Nidarchivo, as the SamM3 type writes it).
        If d.@tipo = "4" AndAlso p.P("pTipoArchivo") = "A" AndAlso Cuerpo(d) IsNot Nothing Then Poner(Cuerpo(d), "Nidarchivo", nid)
        Dim fecha As String = Ahora()
        Dim sello() As Byte
        Using sha As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create()
            sello = sha.ComputeHash(contenido.Concat(System.Text.Encoding.UTF8.GetBytes("|" & nid & "|" & d.@codigo & "|" & fecha)).ToArray())
        End Using
        d.Add(New XElement("archivo", New XAttribute("nid", nid), New XAttribute("nombre", If(p.P("pNombre"), "")), New XAttribute("descripcion", If(p.P("pDescripcion"), "")),
            New XAttribute("empresa", If(p.P("pNidempresa"), "")), New XAttribute("usuario", If(p.P("pNidUsuario"), "")),
            New XAttribute("tipo", If(p.P("pTipoArchivo"), "")), New XAttribute("longitud", contenido.Length), New XAttribute("fecha", fecha), New XAttribute("sello", Convert.ToBase64String(sello))))
        Incidencia(d, p.P("pNidempresa"), p.P("pNidUsuario"), If(p.P("pTipoArchivo") = "F", "Documento firmado digitalmente: ", "Archivo anexado: ") & p.P("pNombre"))
        Return sello
    End Function

    Public ReadOnly CamposMercancia As String = "vid vid_exportacion buque nombre_buque tipo_maniobra puerto id_mcia naviera ag_aduanal cliente_facturar rfc_cliente f_zarpe h_zarpe f_entrega h_entrega marca desc_mcia embalaje desc_embalaje ptda_mcia cantidad peso ptda_cont num_cont sello estado capacidad cantidad_fact peso_fact cantidad_deposito peso_deposito cantidad_liberado peso_liberado"

    ''' <summary>Goods of the port's data by the filter: manoeuvre, voyage, bill, sailing or delivery dates, shipping line, customs agent.</summary>
    Private Function ObtieneMercancia(ByVal f As XElement) As List(Of XElement)
        Return Tabla("mercancias").Where(Function(m)
                   Return Igual(m.@tipo_maniobra, Valor(f, "tipo_maniobra")) AndAlso Igual(m.@vid, Valor(f, "vid")) AndAlso Igual(m.@id_mcia, Valor(f, "id_mcia")) AndAlso
                          Igual(m.@naviera, Valor(f, "naviera")) AndAlso Igual(m.@ag_aduanal, Valor(f, "ag_aduanal")) AndAlso
                          EnRango(m.@f_zarpe, Valor(f, "f_zarpe_ini"), Valor(f, "f_zarpe_fin")) AndAlso EnRango(m.@f_entrega, Valor(f, "f_entrega_ini"), Valor(f, "f_entrega_fin"))
               End Function).Select(Function(m) Obj("r", NsClases, CamposMercancia, Function(c)
                                                                                   If c = "nombre_buque" Then Return Buscar("buques", "buque", m.@buque)?.@desc_buque
                                                                                   If c = "desc_embalaje" Then Return Buscar("embalajes", "embalaje", m.@embalaje)?.@desc_embalaje
                                                                                   Return m.Attribute(c)?.Value
                                                                               End Function)).ToList()
    End Function

    Private Function Igual(ByVal valor As String, ByVal filtro As String) As Boolean
        Return String.IsNullOrEmpty(filtro) OrElse String.Equals(valor, filtro.Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Prices each item sent, in the order sent, with the tariff of the service type (2 puerto, 3 atraque,
    ''' 4 muellaje, 5 almacenaje): importe_1 by weight, importe_2 by units, importe_3 storage days beyond the
    ''' free ones; a discount (descuento_2, the one the client totals), late interest after the free days
    ''' since sailing (interes_3), subtotal, IVA and total.
    ''' </summary>
    Public Function EstadoDeCuenta(ByVal mercancias As List(Of XElement), ByVal servicio As String) As List(Of XElement)
        Dim t As XElement = Buscar("tarifas", "servicio", servicio)
        If t Is Nothing Then Return New List(Of XElement)
        Dim iva As Decimal = Num(Seccion("tarifas").@iva)
        Dim hoy As Date = Date.Today
        Dim res As New List(Of XElement)
        For i As Integer = 0 To mercancias.Count - 1
            Dim m As XElement = mercancias(i)
            Dim peso As Decimal = Num(Valor(m, "peso")) - Num(Valor(m, "peso_fact"))
            Dim cantidad As Decimal = Num(Valor(m, "cantidad")) - Num(Valor(m, "cantidad_fact"))
            If peso < 0 Then peso = 0
            If cantidad < 0 Then cantidad = 0
            Dim entrega As Date? = Fecha(If(Valor(m, "f_entrega"), Valor(m, "f_zarpe")))
            Dim dias As Integer = If(entrega.HasValue, Math.Max(0, CInt((hoy - entrega.Value.Date).TotalDays) - CInt(Num(t.@diasLibres))), 0)
            Dim importe1 As Decimal = Math.Round(peso * Num(t.@porTonelada), 2)
            Dim importe2 As Decimal = Math.Round(cantidad * Num(t.@porUnidad), 2)
            Dim importe3 As Decimal = Math.Round(dias * peso * Num(t.@porDia), 2)
            Dim neto As Decimal = importe1 + importe2 + importe3
            Dim descuento As Decimal = Math.Round(neto * Num(t.@descuento) / 100D, 2)
            Dim zarpe As Date? = Fecha(Valor(m, "f_zarpe"))
            Dim meses As Integer = If(zarpe.HasValue, Math.Max(0, CInt((hoy - zarpe.Value.Date).TotalDays) - 30) \ 30, 0)
            Dim interes As Decimal = Math.Round((neto - descuento) * meses * Num(t.@interesMensual) / 100D, 2)
            Dim subtotal As Decimal = neto - descuento + interes
            Dim impuesto As Decimal = Math.Round(subtotal * iva / 100D, 2)
            Dim valores As New Dictionary(Of String, Object) From {
                {"nid", i + 1}, {"tipo_servicio", servicio}, {"fecha_calculo", hoy.ToString("dd/MM/yyyy")}, {"fecha_tarifa", t.@vigencia}, {"tarifa", Num(t.@porTonelada)},
                {"importe_1", importe1}, {"importe_2", importe2}, {"importe_3", importe3}, {"neto", neto}, {"descuento_1", 0D}, {"descuento_2", descuento}, {"descuento_3", 0D},
                {"interes_1", 0D}, {"interes_2", 0D}, {"interes_3", interes}, {"subtotal", subtotal}, {"iva", impuesto}, {"total", subtotal + impuesto},
                {"observaciones", String.Format(CultureInfo.InvariantCulture, "{0}: {1} t, {2} bultos, {3} días de almacenaje, {4} meses de interés", t.@nombre, peso, cantidad, dias, meses)}}
            res.Add(Obj("r", NsClases, "nid tipo_servicio fecha_calculo fecha_tarifa tarifa importe_1 importe_2 importe_3 neto descuento_1 descuento_2 descuento_3 interes_1 interes_2 interes_3 subtotal iva total observaciones", Function(c) valores(c)))
        Next
        Return res
    End Function

    ''' <summary>Entry requests with folio of a customs agent's patente between two dd/MM/yyyy dates; user and password are checked.</summary>
    Private Function FoliosTramitados(ByVal p As Peticion) As List(Of XElement)
        Dim u As XElement = Tabla("usuarios").FirstOrDefault(Function(r) String.Equals(r.@usuario, p.P("sUsuario"), StringComparison.OrdinalIgnoreCase) AndAlso r.@password = p.P("sContrasena"))
        If u Is Nothing Then Return New List(Of XElement)
        Return Tabla("solicitudesentrada").Where(Function(s) Igual(s.@PATENTE, p.P("sPatente")) AndAlso Igual(s.@ESTADO, p.P("sEstado")) AndAlso EnRango(s.@FSOLICITUD, p.P("sFecha"), p.P("sFechaFin"))) _
            .Select(Function(s) Obj("r", NsClases, "FOLIO_ENTRADA FENTRADA PUERTO BUQUE NPUERTO NBUQUE ARTICULO REGIMEN PATENTE ESTADO STATUS PEDIMENTO FSOLICITUD TRAFICO FETA BOOKING VID REGISTRO CLIENTE DIRECCION CIUDAD RFC IDRECINTO_DESDE IDRECINTO_HASTA CP VIAJE_EXPORTACION PUERTO_DESCARGA NPUERTO_DESCARGA", De(s))).ToList()
    End Function

End Module
