' Stand-in for the port's business server: the ControlEJB service (EdiSessionEJBControlWebServiceService,
' namespace http://ediejbcontrol/ for the operations and the data types), as 015's proxy calls it.
Public Module ControlEJB

    Public Function Atender(ByVal p As Peticion) As Object
        Select Case p.Operacion
            Case "AvisoArriboDocumento", "SolicitudMultipleDocumento", "FormatoUnicoDocumento"
                p.Cambio = True
                Return Documentos.Guardar(If(p.E("ClsAvisoArribo_3"), If(p.E("ClsSolMultiple_3"), p.E("ClsFormatoUnico_3"))), p.P("String_4"), p.P("String_1"), p.P("String_2"))
            Case "PlaneacionDocumento", "AduanaMultipleDocumento", "actaProgramacionDocumento"
                p.Cambio = True
                Dim cuerpo As XElement = If(p.E("ClsPlaneacion_1"), If(p.E("ClsAduanaMultiple_1"), p.E("ClsActaProgramacion_1")))
                If p.Operacion = "AduanaMultipleDocumento" AndAlso Not Token(p.Campo("ClsCifrado_4", "PCifrado")) Then Return "ERROR: cifrado del documento invalido"
                Return Documentos.Guardar(cuerpo, p.P("String_2"), p.Campo("ClsValidaUsuario_3", "nidempresa"), p.Campo("ClsValidaUsuario_3", "nidusuario"), If(p.Operacion = "actaProgramacionDocumento", "acta", "cuerpo"))
            Case "AvisoArriboConsulta", "SolicitudMultipleConsulta", "FormatoUnicoConsulta" : Return CuerpoParaRespuesta(p.P("String_3"))
            Case "PlaneacionConsulta" : Return ConExpediente(ConNombres(CuerpoParaRespuesta(p.P("Long_1"))), Documento(p.P("Long_1")))
            Case "DocumentoConsulta" : Return If(Token(p.Campo("ClsCifrado_3", "PCifrado")), DocumentoConsulta(p.P("Long_1")), Nothing)
            Case "ObtieneDocumentos" : Return ObtieneDocumentos(p.E("ClsDocumentoConsultaFiltro_1"), p.E("ClsValidaUsuario_2"))
            Case "ObtieneAnexos" : Return LeerAnexo(p.P("Long_1"))
            Case "ValidaEmpresaPorPatente"
                Dim e As XElement = Tabla("empresas").FirstOrDefault(Function(r) Not String.IsNullOrEmpty(p.P("String_1")) AndAlso r.@patente = p.P("String_1").Trim())
                Return If(e Is Nothing, "0", e.@nid)
            Case "EstadisticaConsulta" : Return OperacionBuques.Consulta(p.P("Long_1"), p.P("Long_2"), p.P("String_3"), p.P("String_4"), p.P("Long_5"))
            Case "EstadisticaBuqMuelles" : Return BuqMuelles(p.P("Long_1"), p.P("Long_2"))
            Case "OperacionObtieneContenedores" : Return Contenedores(p.P("long_1"), p.P("String_2"), p.P("long_3"), p.P("String_4"), p.P("long_5"))
            Case "SolicitudMultipleConsultaFrecuente" : Return Frecuentes(p.P("String_1"), p.P("String_2"), p.P("String_3"))
            Case "FormatoUnicoPersonalAcceso" : Return PersonalPorCurp(p.P("String_1"))
            Case "ObtienePersonalAcceso" : Return VehiculosPorPlaca(p.Campo("ClsPersonalAcceso_1", "nombrePer"))
            Case "Planeacion_Valida" : Return PlaneacionValida(p.P("Long_1"))
            Case "Planeacion_Validacion" : Return PlaneacionValidacion(p.P("Long_1"), p.P("String_2"))
            Case "Planeacion_Integracion"
                p.Cambio = True
                Return PlaneacionIntegracion(p.P("Long_1"))
            Case "PlaneacionConsultaManifiesto" : Return Manifiesto(p.P("Long_1"))
            Case "EnviaMailActaProgramacion"
                p.Cambio = True
                Return EnviaMail(p.P("String_1"), p.P("String_2"), p.P("String_3"), p.P("String_4"))
        End Select
        Throw New NotSupportedException("ControlEJB." & p.Operacion & " no está en este servidor")
    End Function

    ' The names a plan's lines show (name field, id field, its catalog record's name): the client sends only the ids.
    Private ReadOnly NombresDePlan As New List(Of Tuple(Of String, String, Func(Of String, XElement, String))) From {
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nproducto", "nidproducto", Function(v, l) Buscar("productos", "producto", v)?.@nom_producto),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nembalaje", "nidembalaje", Function(v, l) Buscar("embalajes", "embalaje", v)?.@desc_embalaje),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("narea", "nidarea", Function(v, l) Buscar("areas", "area", v)?.@desc_area),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("npuerto", "nidpuerto", Function(v, l) Buscar("puertos", "puerto", v)?.@nom_puerto),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nempresa", "nidempresa", Function(v, l) NombreEmpresa(v)),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nmarca", "nidmarca", Function(v, l) Buscar("marcas", "marca", v)?.@desc_marca),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nmodelo", "nidmodelo", Function(v, l) Tabla("modelos").FirstOrDefault(Function(m) m.@modelo = v AndAlso m.@marca = Valor(l, "nidmarca"))?.@desc_modelo),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nequipos", "nidequipos", Function(v, l) Buscar("equipos", "equipo", v)?.@desc_equipo),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nmaniobrista", "nidmaniobrista", Function(v, l) NombreEmpresa(v)),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nnaviera", "nidnaviera", Function(v, l) NombreEmpresa(v)),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nagente", "nidagAduanal", Function(v, l) NombreEmpresa(v)),
        Tuple.Create(Of String, String, Func(Of String, XElement, String))("nrecinto", "nidrecinto", Function(v, l) If(Buscar("empresas", "recinto", v), Datos.Empresa(v))?.@nombre)}

    ''' <summary>A plan with the names of its lines' ids (products, packings, areas, ports, companies ...) and of its vessel.</summary>
    Private Function ConNombres(ByVal plan As XElement) As XElement
        If plan Is Nothing Then Return Nothing
        For Each linea As XElement In plan.Elements().Where(Function(x) x.HasElements)
            For Each n In NombresDePlan
                Dim id As String = Valor(linea, n.Item2)
                Dim nombre As String = If(String.IsNullOrEmpty(id), Nothing, n.Item3(id, linea))
                If Not String.IsNullOrEmpty(nombre) Then Poner(linea, n.Item1, nombre)
            Next
        Next
        Dim escala As XElement = Buscar("escalas", "vid", Valor(plan, "nidviaje"))
        If escala IsNot Nothing Then Poner(plan, "nbuque", EdiCatalogos.Escala(escala, "nombuque"))
        Return plan
    End Function

    ''' <summary>A plan with its expediente: one ClsFirmaExpediente per signed file ("F" upload) of the document.</summary>
    Private Function ConExpediente(ByVal plan As XElement, ByVal d As XElement) As XElement
        If plan Is Nothing Then Return Nothing
        plan.Elements().Where(Function(x) x.Name.LocalName = "expediente").Remove()
        plan.Add(Firmas(NsEjb + "expediente", d))
        Return plan
    End Function

    ''' <summary>One ClsFirmaExpediente per signed file ("F" upload) of the document: who signed, when, and the seal.</summary>
    Private Function Firmas(ByVal nombre As XName, ByVal d As XElement) As IEnumerable(Of XElement)
        Return d.Elements("archivo").Where(Function(a) a.@tipo = "F").Select(Function(a) Obj(nombre, NsEjb, "nombre_empresa nombre niddocumento fcreacion nid nombre_usuario nidusuario hash",
            Function(c)
                Select Case c
                    Case "nombre_empresa" : Return NombreEmpresa(a.@empresa)
                    Case "niddocumento" : Return d.@nid
                    Case "fcreacion" : Return a.@fecha
                    Case "nombre_usuario" : Return NombreUsuario(a.@usuario)
                    Case "nidusuario" : Return a.@usuario
                    Case "hash" : Return a.@sello
                    Case Else : Return a.Attribute(c)?.Value
                End Select
            End Function)).ToList()
    End Function

    ''' <summary>A document token is what mdlGenerales.Encriptado gives: Base64 of whole AES blocks.</summary>
    Private Function Token(ByVal cifrado As String) As Boolean
        Try
            Return Not String.IsNullOrEmpty(cifrado) AndAlso Convert.FromBase64String(cifrado).Length Mod 16 = 0
        Catch ex As FormatException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ClsDocumento: the header of the document with its stored customs body (documentoAduanaMultiple), its
    ''' acta (actaprogramacion), its attached files (relacion_Archivos), its signatures (relacionFirmaExpediente), the creating user and company. Empty numbers
    ''' are left out; the date goes as yyyy-MM-ddTHH:mm:ss.
    ''' </summary>
    Private Function DocumentoConsulta(ByVal nid As String) As XElement
        Dim d As XElement = Documento(nid)
        If d Is Nothing Then Return Nothing
        Dim u As XElement = Datos.Usuario(d.@usuario)
        Dim e As XElement = Datos.Empresa(d.@empresa)
        Dim valores As New Dictionary(Of String, Object) From {
            {"nid", d.@nid}, {"codigo_de_documento", d.@codigo}, {"fechacreacion", Fecha(d.@fecha).Value.ToString("yyyy-MM-ddTHH:mm:ss")},
            {"nidempresa", d.@empresa}, {"nidusuario", d.@usuario}, {"nidestado_documento", d.@estado}, {"estado_documento", d.@estado},
            {"descripcion_estado_documento", NombreEstado(d.@estado)}, {"tipodocumento", d.@tipo}, {"tipo_de_Documento", NombreTipo(d.@tipo)},
            {"usuario_Solicitante", Obj(NsEjb + "usuario_Solicitante", NsEjb, "nid# nombre apellido_Paterno apellido_Materno", Function(c) If(c = "nid", d.@usuario, u?.Attribute(If(c = "nombre", "nombre", If(c = "apellido_Paterno", "paterno", "materno")))?.Value))},
            {"empresa_Solicitante", Obj(NsEjb + "empresa_Solicitante", NsEjb, "nid# razon_Social patente", Function(c) If(c = "razon_Social", e?.@nombre, e?.Attribute(c)?.Value))},
            {"nidAutoasignadoActual", d.@autoasignado}, {"asunto", NombreTipo(d.@tipo) & " " & d.@codigo}, {"descripcion", DelCuerpo(d, "comentarios", "observaciones")},
            {"relacion_Archivos", d.Elements("archivo").Where(Function(a) a.@tipo <> "F").Select(Function(a) Obj(NsEjb + "relacion_Archivos", NsEjb, "nombre niddocumento nid longitud descripcion", Function(c) If(c = "niddocumento", d.@nid, a.Attribute(c)?.Value)))},
            {"relacionFirmaExpediente", Firmas(NsEjb + "relacionFirmaExpediente", d)},
            {"documentoAduanaMultiple", If(d.@decuerpo = "ClsAduanaMultiple_1", CuerpoAduana(d), Nothing)},
            {"actaprogramacion", If(d.Element("acta") Is Nothing, Nothing, New XElement(NsEjb + "actaprogramacion", d.Element("acta").Nodes()))}}
        Return Obj("r", NsEjb, "nid# codigo_de_documento fechacreacion# nidempresa# nidusuario# nidestado_documento# estado_documento# descripcion_estado_documento tipodocumento# tipo_de_Documento usuario_Solicitante* empresa_Solicitante* nidAutoasignadoActual# asunto descripcion relacion_Archivos* relacionFirmaExpediente* documentoAduanaMultiple* actaprogramacion*", Function(c) valores(c))
    End Function

    ''' <summary>
    ''' The stored customs body as DocumentoConsulta answers it: an entry document not given (0 or empty) goes
    ''' absent, a given one brings its code (codigoDocEntrada); each transfer names its customs agent's company.
    ''' </summary>
    Private Function CuerpoAduana(ByVal d As XElement) As XElement
        Dim c As New XElement(Cuerpo(d))
        Dim entrada As XElement = c.Elements().FirstOrDefault(Function(x) x.Name.LocalName = "niddocumentoEntrada")
        If entrada IsNot Nothing AndAlso Num(Valor(c, "niddocumentoEntrada")) = 0 Then
            entrada.Remove()
        ElseIf entrada IsNot Nothing Then
            Poner(c, "codigoDocEntrada", If(CStr(Documento(entrada.Value)?.@codigo), ""))
        End If
        For Each t As XElement In c.Elements().Where(Function(x) x.Name.LocalName = "aduanaMultipleTraspaleo")
            If Datos.Empresa(Valor(t, "nidagenteaduanal")) IsNot Nothing Then Poner(t, "nombre_de_Agente_Aduanal", NombreEmpresa(Valor(t, "nidagenteaduanal")))
        Next
        Return New XElement(NsEjb + "documentoAduanaMultiple", c.Nodes())
    End Function

    ''' <summary>
    ''' ClsDocumentoConsulta rows of the documents the filter selects, every field passed through Cif as the tray
    ''' decodes it. empresaEmisora matches the issuing company or the one the document waits for (clDocumento.consultar
    ''' sends the user's own company for a document it is reviewing).
    ''' </summary>
    Private Function ObtieneDocumentos(ByVal f As XElement, ByVal usuario As XElement) As List(Of XElement)
        Dim empresa As String = If(String.IsNullOrEmpty(Valor(f, "empresaConsulta")), Valor(usuario, "nidempresa"), Valor(f, "empresaConsulta"))
        Dim lista_ As New List(Of XElement)
        For Each d As XElement In Visibles(empresa, Valor(f, "evento"), Valor(f, "administrador"))
            Dim folio As String = DelCuerpo(d, "folio_entrada")
            If Not (Contiene(d.@codigo, Valor(f, "codigo")) AndAlso Vacio(Valor(f, "tipoDocumento"), d.@tipo) AndAlso Vacio(Valor(f, "estado"), d.@estado) AndAlso
                    (Vacio(Valor(f, "empresaEmisora"), d.@empresa) OrElse EmpresaFlujo(d) = Valor(f, "empresaEmisora")) AndAlso EnRango(d.@fecha, Valor(f, "creacionInicio"), Valor(f, "creacionFin")) AndAlso
                    Vacio(Valor(f, "buque"), DelCuerpo(d, "nidbuque", "buque")) AndAlso Contiene(DelCuerpo(d, "nombreBuque", "nombre_buque", "nombre_de_buque"), Valor(f, "nombreBuque")) AndAlso
                    Vacio(Valor(f, "viaje"), DelCuerpo(d, "nidviaje", "vid")) AndAlso Vacio(Valor(f, "tipomovimiento"), DelCuerpo(d, "tipomovimiento")) AndAlso
                    Contiene(DelCuerpo(d, "rfc"), Valor(f, "rfcCliente_solicitud")) AndAlso
                    (String.IsNullOrEmpty(Valor(f, "folioEntradaInicio")) OrElse (Num(folio) >= Num(Valor(f, "folioEntradaInicio")) AndAlso Num(folio) <= Num(Valor(f, "folioEntradaFin"))))) Then Continue For
            Dim eta As Date? = Fecha(DelCuerpo(d, "fechaEta", "fechaeta", "feta"))
            Dim buque As String = DelCuerpo(d, "nidbuque", "buque")
            Dim valores As New Dictionary(Of String, Object) From {
                {"asunto", Cif(NombreTipo(d.@tipo) & " " & d.@codigo)}, {"nombre_Estado_Doc", Cif(NombreEstado(d.@estado))}, {"nombre_Empresa_Estado", Cif(NombreEmpresa(EmpresaFlujo(d)))},
                {"tipodocumento", Cif(d.@tipo)}, {"nombre_Usuario", Cif(NombreUsuario(d.@usuario))}, {"usuario", If(CStr(Datos.Usuario(d.@usuario)?.@usuario), "")}, {"password", ""},
                {"nombre_Autoasignado", Cif(NombreUsuario(d.@autoasignado))}, {"nid_Autoasignado", Cif(d.@autoasignado)}, {"nidempresa", Cif(d.@empresa)}, {"nidusuario", Cif(d.@usuario)},
                {"codigo", Cif(d.@codigo)}, {"secuencia", Cif(lista_.Count + 1)}, {"nombre_Tipo_Documento", Cif(NombreTipo(d.@tipo))}, {"nid", Cif(d.@nid)},
                {"descripcion", Cif(DelCuerpo(d, "comentarios", "observaciones", "comentario"))}, {"articulo", Cif(DelCuerpo(d, "articulo"))},
                {"eta", Cif(If(eta.HasValue, eta.Value.ToString("yyyy-MM-dd HH:mm:ss"), ""))}, {"aduanaTipoMovimiento", Cif(DelCuerpo(d, "tipomovimiento"))},
                {"nombre_Cliente", Cif(DelCuerpo(d, "cliente", "nombre_cliente"))}, {"nombre_Rolflujo", Cif(If(RolFlujo(d) = "1", "Operador", "Administrador"))}, {"buque", Cif(buque)},
                {"nombre_Empresa", Cif(NombreEmpresa(d.@empresa))}, {"nid_Rolflujo", Cif(RolFlujo(d))}, {"rfc_Cliente", Cif(DelCuerpo(d, "rfc", "rfc_cliente"))},
                {"nid_Empresa_Flujo", Cif(EmpresaFlujo(d))}, {"nid_Estado_Proceso", Cif(d.@estado)}, {"folios_Deposito", Cif(DelCuerpo(d, "folio_programacion"))},
                {"folio_Entrada", Cif(folio)}, {"fecha_Creacion", Cif(d.@fecha)},
                {"contenedores", Cif(String.Join(",", If(Cuerpo(d)?.Descendants().Where(Function(x) x.Name.LocalName = "num_cont").Select(Function(x) x.Value), Enumerable.Empty(Of String)())))},
                {"vid", Cif(DelCuerpo(d, "nidviaje", "vid"))}, {"nombre_Buque", Cif(If(DelCuerpo(d, "nombreBuque", "nombre_buque", "nombre_de_buque"), "") & If(DelCuerpo(d, "nombreBuque", "nombre_buque", "nombre_de_buque") = "", If(CStr(Buscar("buques", "buque", buque)?.@desc_buque), ""), ""))},
                {"nid_Especifico", Cif(DelCuerpo(d, "nid"))}}
            lista_.Add(Obj("r", NsEjb, "asunto nombre_Estado_Doc nombre_Empresa_Estado tipodocumento nombre_Usuario usuario nombre_Autoasignado nid_Autoasignado nidempresa nidusuario codigo password secuencia nombre_Tipo_Documento nid descripcion articulo eta aduanaTipoMovimiento nombre_Cliente nombre_Rolflujo buque nombre_Empresa nid_Rolflujo rfc_Cliente nid_Empresa_Flujo nid_Estado_Proceso folios_Deposito folio_Entrada fecha_Creacion contenedores vid nombre_Buque nid_Especifico", Function(c) valores(c)))
        Next
        Return lista_
    End Function

    Private Function Vacio(ByVal filtro As String, ByVal valor As String) As Boolean
        Return String.IsNullOrEmpty(filtro) OrElse filtro = valor
    End Function

    ''' <summary>The berth of a shipping line's call (BuqMuelles), from the vessel calls.</summary>
    Private Function BuqMuelles(ByVal naviera As String, ByVal vid As String) As XElement
        Dim e As XElement = Buscar("escalas", "vid", vid)
        If e Is Nothing OrElse (Not String.IsNullOrEmpty(naviera) AndAlso Num(naviera) <> 0 AndAlso e.@naviera <> naviera) Then Return Nothing
        Return Obj("r", NsEjb, "enmienda ptdaBuqMuelle# HAtraque atraqueOficial HDesatraque agenciamiento muelle# clienteFacturar# naviera# desatraqueOficial exentoPagoMuelle liberaZarpe username vid# malTiempo liberadoPagoMuelle",
            Function(c)
                Select Case c
                    Case "muelle" : Return If(e.@muelle = "", e.@muelleplaneado, e.@muelle)
                    Case "naviera", "vid" : Return e.Attribute(c).Value
                    Case "HAtraque", "atraqueOficial" : Return If(CStr(e.@atraque), "")
                    Case "HDesatraque", "desatraqueOficial" : Return If(CStr(e.@zarpe), "")
                    Case "ptdaBuqMuelle" : Return "1"
                    Case Else : Return ""
                End Select
            End Function)
    End Function

    ''' <summary>The containers of a goods line (ClsDesgloseContenedores) by voyage, manoeuvre, port, bill and item.</summary>
    Private Function Contenedores(ByVal vid As String, ByVal maniobra As String, ByVal puerto As String, ByVal idMcia As String, ByVal ptda As String) As List(Of XElement)
        Return Tabla("mercancias").Where(Function(m) m.@num_cont <> "" AndAlso m.@vid = vid AndAlso m.@tipo_maniobra = maniobra AndAlso
                                             (Num(puerto) = 0 OrElse m.@puerto = puerto) AndAlso m.@id_mcia = idMcia AndAlso (Num(ptda) = 0 OrElse m.@ptda_mcia = ptda)) _
            .Select(Function(m) Obj("r", NsEjb, "sello id_mcia tipo_cont# capacidad# numero_ad_sal# tipo_contm3# naviera# tipo_maniobra puerto# numero_aut_sal# num_cont numero_aduana# acuse_aduana ptda_mcia# ptda_cont# trafico vid# acuse_aut_sal estado acuse_ad_sal tara#",
                Function(c)
                    Select Case c
                        Case "trafico" : Return If(m.@tipo_maniobra = "I", "H", "E")
                        Case "estado" : Return If(m.@estado_cont, "L")
                        Case Else : Return m.Attribute(c)?.Value
                    End Select
                End Function)).ToList()
    End Function

    ''' <summary>Earlier multiple requests of a customs agent's patente for an article and manoeuvre, each with its cargo.</summary>
    Private Function Frecuentes(ByVal patente As String, ByVal articulo As String, ByVal maniobra As String) As List(Of XElement)
        Return TodosLosDocumentos().Where(Function(d) d.@tipo = "10" AndAlso Cuerpo(d) IsNot Nothing AndAlso Vacio(patente, DelCuerpo(d, "patente")) AndAlso
                                              Vacio(articulo, DelCuerpo(d, "articulo")) AndAlso Vacio(maniobra, DelCuerpo(d, "tipo_maniobra")) AndAlso
                                              Cuerpo(d).Elements().Any(Function(x) x.Name.LocalName = "carga")) _
            .Select(Function(d) Frecuente(New XElement("r", Cuerpo(d).Nodes()))).ToList()
    End Function

    ''' <summary>A frequent request as the picker reads it: the fields it reads without a nil test, never nil (numbers 0, text "").</summary>
    Private Function Frecuente(ByVal r As XElement) As XElement
        Completa(r, "articulo puerto_destino puerto_descarga buque vid idrecinto_desde idrecinto_hasta", "nombre_puerto_destino nombre_puerto_descarga nombre_buque pedimento regimen booking id_mcia registro cliente rfc direccion ciudad cp nombre_idrecinto_desde nombre_idrecinto_hasta linea_trans chofer placas no_economico no_licencia dc_emp_aduanal emp_aduanal rfc_responsable nombre_responsable representante")
        For Each c As XElement In r.Elements().Where(Function(x) x.Name.LocalName = "carga")
            Completa(c, "embalaje cantidad peso", "marcas desc_mercancia imo voluminoso un")
        Next
        Return r
    End Function

    Private Sub Completa(ByVal x As XElement, ByVal numeros As String, ByVal textos As String)
        For Each n As String In numeros.Split(" "c)
            If Valor(x, n) Is Nothing Then Poner(x, n, "0")
        Next
        For Each n As String In textos.Split(" "c)
            If Valor(x, n) Is Nothing Then Poner(x, n, "")
        Next
    End Sub

    ''' <summary>The person with that CURP and the company holding the pass (ClsEmpresaPersonalAcceso), or nil.</summary>
    Private Function PersonalPorCurp(ByVal curp As String) As XElement
        Dim persona As XElement = Buscar("personal", "curpPer", If(curp, "").Trim().ToUpperInvariant())
        If persona Is Nothing Then Return Nothing
        Dim e As XElement = Datos.Empresa(persona.@empresa)
        Return Obj("r", NsEjb, "password nomCortoEmp usuario personalAcceso nombreTiposEmpAcceso nombreEmp estado tiposEmpAcceso claveEmp",
            Function(c)
                Select Case c
                    Case "personalAcceso" : Return Obj(NsEjb + "personalAcceso", NsEjb, "numPer accesoPer telefonoPer acceso apmaternoPer rfcPer archfoto fechanacPer folioProx FAltaPer curpPer cargoPer claveEmp FModifPer vehiculo tipoCred tienefoto tiposPerAcceso alergiasPer numempPer revisado appaternoPer imssPer nombrePer nombreTiposPerAcceso numeroFol tiposangrePer estatusPer domicilioPer", De(persona))
                    Case "nombreEmp", "nomCortoEmp" : Return e?.@nombre
                    Case "claveEmp" : Return persona.@empresa
                    Case "estado" : Return persona.@estatusPer
                    Case Else : Return ""
                End Select
            End Function)
    End Function

    ''' <summary>
    ''' Registered vehicles whose plate (sent in nombrePer) matches, as PersonalAcceso items wrapped in
    ''' return/item: plate in nombrePer, make in appaternoPer, serial in apmaternoPer, cbaja 1 when withdrawn.
    ''' </summary>
    Private Function VehiculosPorPlaca(ByVal placa As String) As XElement
        Return New XElement("r", Tabla("vehiculos").Where(Function(v) String.Equals(v.@placa, If(placa, "").Trim(), StringComparison.OrdinalIgnoreCase)) _
            .Select(Function(v) Obj(NsEjb + "item", NsEjb, "numPer# accesoPer telefonoPer acceso apmaternoPer rfcPer archfoto folioProx# curpPer cbaja# cargoPer claveEmp# vehiculo tipoCred tienefoto alergiasPer numempPer revisado appaternoPer imssPer nombrePer numeroFol# tiposangrePer estatusPer domicilioPer",
                Function(c)
                    Select Case c
                        Case "nombrePer" : Return v.@placa
                        Case "appaternoPer" : Return v.@marca
                        Case "apmaternoPer" : Return v.@serie
                        Case "vehiculo" : Return v.@modelo
                        Case "cbaja" : Return If(v.@cbaja, "0")
                        Case "claveEmp" : Return v.@empresa
                        Case Else : Return ""
                    End Select
                End Function)))
    End Function

    ''' <summary>Plans (type 7, not rejected or cancelled) of the voyage: "1" none, else "I", "E" or "IE" for the sides planned.</summary>
    Private Function PlaneacionValida(ByVal vid As String) As String
        Dim lados As String = ""
        For Each d As XElement In Planes(vid, {ESTADO_PENDIENTE, ESTADO_TERMINADO})
            If DelCuerpo(d, "impofiniciooperacion") <> "" AndAlso Not lados.Contains("I") Then lados &= "I"
            If DelCuerpo(d, "finiciooperacion") <> "" AndAlso Not lados.Contains("E") Then lados &= "E"
        Next
        Return If(lados = "", "1", lados)
    End Function

    Private Function Planes(ByVal vid As String, ByVal estados() As String) As IEnumerable(Of XElement)
        Return TodosLosDocumentos().Where(Function(d) d.@tipo = "7" AndAlso estados.Contains(d.@estado) AndAlso DelCuerpo(d, "nidviaje") = vid)
    End Function

    ''' <summary>"1" the side can be planned; "2" no manifest (goods) for it; "3" a finished plan already covers it; "4" both.</summary>
    Private Function PlaneacionValidacion(ByVal vid As String, ByVal lado As String) As String
        Dim sinManifiesto As Boolean = Not Tabla("mercancias").Any(Function(m) m.@vid = vid AndAlso m.@tipo_maniobra = lado)
        Dim planeado As Boolean = Planes(vid, {ESTADO_TERMINADO}).Any(Function(d) DelCuerpo(d, If(lado = "I", "impofiniciooperacion", "finiciooperacion")) <> "")
        Return If(sinManifiesto, If(planeado, "4", "2"), If(planeado, "3", "1"))
    End Function

    ''' <summary>Integrates a finished plan into the voyage (the call takes its planned berth): True, or False when it cannot.</summary>
    Private Function PlaneacionIntegracion(ByVal nid As String) As Boolean
        Dim d As XElement = Documento(nid)
        If d Is Nothing OrElse d.@tipo <> "7" OrElse d.@estado <> ESTADO_TERMINADO Then Return False
        Dim e As XElement = Buscar("escalas", "vid", DelCuerpo(d, "nidviaje"))
        If e Is Nothing Then Return False
        e.SetAttributeValue("planeacion", d.@nid)
        d.SetAttributeValue("integrada", Ahora())
        Incidencia(d, "1", "", "Planeación integrada al viaje " & e.@vid)
        Return True
    End Function

    ''' <summary>A plan prefilled from the voyage's manifest (its goods): lines, loose cargo, containers, tonnage by side.</summary>
    Private Function Manifiesto(ByVal vid As String) As XElement
        Dim e As XElement = Buscar("escalas", "vid", vid)
        If e Is Nothing Then Return Nothing
        Dim mercancias As List(Of XElement) = Tabla("mercancias").Where(Function(m) m.@vid = vid).ToList()
        Dim navieras As List(Of String) = mercancias.Select(Function(m) m.@naviera & "|" & m.@tipo_maniobra).Distinct().ToList()
        Dim suelta = mercancias.Where(Function(m) m.@num_cont = "").Select(Function(m) Obj(NsEjb + "cargaSuelta", NsEjb, "imos* nempresa nidproducto# nidarea# toneladas# tipoManiobra cantidad# narea nidpuerto# nidembalaje# ganchos# npuerto nidempresa# nembalaje nproducto",
            Function(c)
                Select Case c
                    Case "toneladas" : Return m.@peso
                    Case "cantidad" : Return m.@cantidad
                    Case "nidembalaje" : Return m.@embalaje
                    Case "nembalaje" : Return Buscar("embalajes", "embalaje", m.@embalaje)?.@desc_embalaje
                    Case Else : Return DeLaMercancia(m, c)
                End Select
            End Function))
        Dim conte = mercancias.Where(Function(m) m.@num_cont <> "").Select(Function(m) Obj(NsEjb + "contenedores", NsEjb, "imos* nempresa capacidad# nidproducto# nidarea tipoManiobra cantidad# peso# narea nidpuerto# ganchos# npuerto estado nidempresa# nproducto",
            Function(c)
                Select Case c
                    Case "capacidad" : Return m.@capacidad
                    Case "cantidad" : Return "1"
                    Case "peso" : Return m.@peso
                    Case "estado" : Return If(m.@estado_cont, "L")
                    Case Else : Return DeLaMercancia(m, c)
                End Select
            End Function))
        Dim nav = navieras.Select(Function(n) Obj(NsEjb + "navieras", NsEjb, "nidnaviera# nnaviera tipoManiobra",
            Function(c) If(c = "tipoManiobra", n.Split("|"c)(1), If(c = "nidnaviera", EmpresaDeNaviera(n.Split("|"c)(0))?.@nid, EmpresaDeNaviera(n.Split("|"c)(0))?.@nombre))))
        Dim toneladas = Function(lado As String) mercancias.Where(Function(m) m.@tipo_maniobra = lado).Sum(Function(m) Num(m.@peso))
        Return Obj("r", NsEjb, "impotonelastotales# nbuque nidviaje# cargaSuelta tonelastotales# navieras contenedores",
            Function(c)
                Select Case c
                    Case "impotonelastotales" : Return toneladas("I")
                    Case "tonelastotales" : Return toneladas("E")
                    Case "nbuque" : Return Buscar("buques", "buque", e.@buque)?.@desc_buque
                    Case "nidviaje" : Return vid
                    Case "cargaSuelta" : Return suelta
                    Case "navieras" : Return nav
                    Case Else : Return conte
                End Select
            End Function)
    End Function

    ''' <summary>The fields a manifest's loose-cargo line and container share, from its goods' record.</summary>
    Private Function DeLaMercancia(ByVal m As XElement, ByVal c As String) As Object
        Select Case c
            Case "nidproducto" : Return m.@producto
            Case "nidarea" : Return m.@area
            Case "narea" : Return Buscar("areas", "area", m.@area)?.@desc_area
            Case "ganchos" : Return m.@ganchos
            Case "tipoManiobra" : Return m.@tipo_maniobra
            Case "nidpuerto" : Return m.@puerto
            Case "npuerto" : Return Buscar("puertos", "puerto", m.@puerto)?.@nom_puerto
            Case "nproducto" : Return m.@desc_mcia
            Case "nidempresa" : Return EmpresaDeNaviera(m.@naviera)?.@nid
            Case "nempresa" : Return EmpresaDeNaviera(m.@naviera)?.@nombre
            Case Else : Return Nothing
        End Select
    End Function

    Public Function EmpresaDeNaviera(ByVal sipNaviera As String) As XElement
        Return Buscar("empresas", "sip_naviera", sipNaviera)
    End Function

    ''' <summary>
    ''' Records the acta's mail (type "20": supplier confirmation) in datos.xml for the users of the companies
    ''' the acta names and of the issuer; nothing leaves the machine. "1" recorded, "0" no such document.
    ''' </summary>
    Private Function EnviaMail(ByVal nid As String, ByVal empresa As String, ByVal tipo As String, ByVal liga As String) As String
        Dim d As XElement = Documento(nid)
        If d Is Nothing Then Return "0"
        Dim empresas As New List(Of String) From {If(empresa, d.@empresa)}
        empresas.AddRange(If(d.Element("acta")?.Descendants().Where(Function(x) x.Name.LocalName = "nid" AndAlso x.Parent.Name.LocalName = "objEmpresas").Select(Function(x) x.Value), Enumerable.Empty(Of String)()))
        Dim para As String = String.Join(";", Tabla("usuarios").Where(Function(u) empresas.Contains(u.@empresa) AndAlso u.@email <> "").Select(Function(u) u.@email))
        Seccion("correos").Add(New XElement("correo", New XAttribute("fecha", Ahora()), New XAttribute("documento", nid), New XAttribute("tipo", If(tipo, "")),
            New XAttribute("para", para), New XAttribute("asunto", "Acta de programación " & d.@codigo), New XAttribute("liga", If(liga, ""))))
        Incidencia(d, empresa, "", "Correo de confirmación a " & para)
        Return "1"
    End Function

End Module
