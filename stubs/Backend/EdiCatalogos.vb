' Stand-in for the port's business server: the EdiCatalogos service (namespace http://wsprocesos/, data types in
' http://wsclases), as 010's WSEDIV2Catalogos.EdiCatalogos proxy calls it: the catalogs the client keeps in
' catalogos.xml and the vessel calls (scheduled, berthed, anchored, by voyage or vessel).
Public Module EdiCatalogos

    Private Const PROGRAMADOS As String = "vid feta heta buque nombuque paisbuque registro muelle eslora calado dc descripcarga toneladas origendestino nommaniobrista naviera nomnaviera fetf hetf ffondeo hfondeo fatraque hatraque manga turnos horasoperadas termino productividad_carga productividad_vehiculo productividad_contenedor muelle_planeado nidmuelle"

    ''' <summary>Catalog operation -> (section of datos.xml, fields of the proxy's class in its order).</summary>
    Private ReadOnly Catalogos As New Dictionary(Of String, String()) From {
        {"Muelles", {"muelles", "muelle nombre longitud profundidad area excentoatraque excentocabotaje excentopuerto excentodesc obs muelleref status tipomuelle coord indicemuelle cbaja"}},
        {"Paises", {"paises", "pais nom_pais paism3"}},
        {"Marca", {"marcas", "marca desc_marca"}},
        {"Modelo", {"modelos", "marca modelo desc_modelo"}},
        {"Pilotos", {"pilotos", "piloto nompiloto"}},
        {"Remolcadores", {"remolcadores", "remolcador nomremolcador"}},
        {"Tipos_Contenedor", {"tiposcontenedor", "tipocont desctipocont tipocontm3 desctipocontm3 tara capacidad"}},
        {"Demoras", {"demoras", "Demora DescDemora"}},
        {"Sucesos", {"sucesos", "Demora Suceso DescSuceso Deducible"}},
        {"Imos", {"imos", "nidimo# descripcion"}},
        {"ImosDivision", {"imosdivision", "nid# nidimo# nidimodivision# descripcion"}},
        {"Areas", {"areas", "area desc_area"}},
        {"Areas_Almacen", {"areasalmacen", "almacen area_alm desc_area_alm paga_almacenaje deposito_autos"}},
        {"BuquesOperacion", {"operacionesbuque", "nid descripcion requiereManiobrista cbaja"}},
        {"Embalaje", {"embalajes", "embalaje desc_embalaje"}},
        {"Equipo", {"equipos", "equipo desc_equipo"}},
        {"EstadosDoc", {"estados", "nid nombre"}},
        {"Productos", {"productos", "producto nom_producto"}},
        {"Regimenes", {"regimenes", "clave descripcion"}},
        {"Tipo_Documentos", {"tiposdocumento", "nid nombre codigo cbaja"}},
        {"Tipos_Carga", {"tiposcarga", "tipocarga desctipocarga cveclasificacion clasificacion"}},
        {"Tipo_Ariculos", {"tiposarticulo", "articulo nombre descripcion tipo_maniobra"}},
        {"Tipos_Mov", {"tiposmov", "tipo_mov desc_mov"}},
        {"Conceptos_Mov", {"conceptosmov", "tipo_mov cve_concepto desc_concepto modulo acuse tipo_maniobra"}}}

    Public Function Atender(ByVal p As Peticion) As Object
        Select Case p.Operacion
            Case "Empresas" : Return Empresas(p.P("pRol"))
            Case "Buques"
                Dim desde As Decimal = If(p.P("sActualiza") = "N", Num(p.P("nBuque")), -1D)
                Return Tabla("buques").Where(Function(b) Num(b.@buque) > desde).Select(Function(b) Obj("r", NsClases, "buque desc_buque pais nom_pais tipo_buq calado eslora ganchos trb manga puntal num_serie numeral trn mmsi",
                    Function(c) If(c = "nom_pais", Buscar("paises", "pais", b.@pais)?.@nom_pais, b.Attribute(c)?.Value))).ToList()
            Case "Puertos"
                Return Tabla("puertos").Where(Function(x) Num(x.@puerto) > Num(p.P("nPuerto"))).Select(Function(x) Obj("r", NsClases, "pais puerto nom_puerto puertom3", De(x))).ToList()
            Case "Maniobristas"
                Return EmpresasConRol("3").Select(Function(e) Obj("r", NsClases, "maniobrista nom_corto nom_largo", Function(c) If(c = "maniobrista", e.@sip_maniobrista, If(c = "nom_corto", e.@corto, e.@nombre)))).ToList()
            Case "RolesEmpresa", "RolesUsuario"
                Return Tabla("roles").Where(Function(r) r.@de = If(p.Operacion = "RolesEmpresa", "E", "U")).Select(Function(r) Obj("r", NsClases, "nid nombre cbaja", De(r))).ToList()
            Case "buquesProgramados" : Return Escalas(Function(e) e.@estado = "P", PROGRAMADOS)
            Case "buquesAtracados" : Return Escalas(Function(e) e.@estado = "A", "vid buque nombuque muellepro ffondeo fatraque bandera nompais eslora calado descripcarga tons paisorigen paisdestino naviera registro enmienda manga etf DC Maniobrista")
            Case "buquesFondeados" : Return Escalas(Function(e) e.@estado = "F", "vid feta heta buque nombuque paisbuque registro muelle eslora calado dc descripcarga toneladas origendestino nommaniobrista naviera nomnaviera ffondeo hfondeo causa tmanifiesto tplaneacion")
            Case "buquesProgramadosPorBuque"
                ' "B" looks up the vessel's calls still in port; "V" (and "", as the voyage boxes call it) one voyage.
                Dim id As String = If(p.P("pIdBuque"), "").Trim()
                If p.P("pTipoConsulta") = "B" Then Return Escalas(Function(e) e.@buque = id AndAlso e.@estado <> "X" AndAlso e.@estado <> "H", PROGRAMADOS)
                Return Escalas(Function(e) e.@vid = id, PROGRAMADOS)
            Case "Recintos"
                ' The bonded warehouses: the companies that hold a recinto number.
                Return Tabla("empresas").Where(Function(e) CStr(e.@recinto) <> "").Select(Function(e) Obj("r", NsClases, "clave acronimo razonsocial",
                    Function(c) If(c = "clave", e.@recinto, If(c = "acronimo", e.@corto, e.@nombre)))).ToList()
            Case "AgenteAduanal"
                ' The customs agents (role 4); their first user answers for them.
                Return EmpresasConRol("4").Select(Function(e) Obj("r", NsClases, "ag_aduanal nom_agente patente rfc Responsable Representante",
                    Function(c)
                        Select Case c
                            Case "ag_aduanal" : Return e.@patente
                            Case "nom_agente" : Return e.@nombre
                            Case "Responsable", "Representante" : Return NombreUsuario(Tabla("usuarios").FirstOrDefault(Function(u) u.@empresa = e.@nid)?.@nid)
                            Case Else : Return e.Attribute(c)?.Value
                        End Select
                    End Function)).ToList()
            Case "DispMuelles"
                ' Each berth with the call berthed at it, if any.
                Return Tabla("muelles").Select(Function(m)
                                                  Dim e As XElement = Tabla("escalas").FirstOrDefault(Function(x) x.@estado = "A" AndAlso x.@muelle = m.@muelle)
                                                  Return Obj("r", NsClases, "vid muelle buque fatraque idmuelle", Function(c) If(c = "muelle", m.@nombre, If(c = "idmuelle", m.@muelle, If(e Is Nothing, "", Escala(e, If(c = "buque", "nombuque", c))))))
                                              End Function).ToList()
            Case "Conductores"
                Return DeLaEmpresa("conductores", p).Where(Function(c) Contiene(c.@licencia, p.P("pLicencia"))).Select(Function(c) Obj("r", NsClases, "nidconductor nombre apellidopat apellidomat licencia calle fnacimiento numext numint colonia cp ciudad estado nidempresa identificador nombre_empresa", DeLaFlota(c))).ToList()
            Case "Transportes"
                Return DeLaEmpresa("vehiculos", p).Where(Function(v) v.@cbaja <> "1" AndAlso Contiene(v.@placa, p.P("pPlacas"))).Select(Function(v) Obj("r", NsClases, "sid identificador nidempresa nombre_empresa numeroeconomico color nidtransporte conductor placa modelo marca",
                    Function(c) If(c = "sid" OrElse c = "nidtransporte", v.@nid, If(c = "numeroeconomico", v.@economico, DeLaFlota(v)(c))))).ToList()
        End Select
        If Catalogos.ContainsKey(p.Operacion) Then
            Return Tabla(Catalogos(p.Operacion)(0)).Select(Function(r) Obj("r", NsClases, Catalogos(p.Operacion)(1), De(r))).ToList()
        End If
        Throw New NotSupportedException("EdiCatalogos." & p.Operacion & " no está en este servidor")
    End Function

    ''' <summary>
    ''' Companies holding the role (8 pilots, 9 tugs, 11 shipping lines, 3 stevedores ...; "0", as the EMPRESAS
    ''' catalog asks, every company), the fields the client decodes encoded.
    ''' </summary>
    Private Function Empresas(ByVal rol As String) As List(Of XElement)
        rol = If(rol, "").Trim()
        Return If(rol = "0" OrElse rol = "", Tabla("empresas"), EmpresasConRol(rol)).Select(Function(e) Obj("r", NsClases, "nid nombre recinto sip_patente sip_naviera sip_maniobrista identificacion",
            Function(c)
                Select Case c
                    Case "identificacion" : Return e.@rfc
                    Case "sip_patente" : Return Cif(e.@patente)
                    Case Else : Return Cif(e.Attribute(c)?.Value)
                End Select
            End Function)).ToList()
    End Function

    ''' <summary>The records of the user's company (pUsuario); the port authority (company 1) sees every company's.</summary>
    Private Function DeLaEmpresa(ByVal tabla_ As String, ByVal p As Peticion) As IEnumerable(Of XElement)
        Dim empresa As String = p.Campo("pUsuario", "nidempresa")
        Return Tabla(tabla_).Where(Function(r) empresa = "1" OrElse r.@empresa = empresa)
    End Function

    ''' <summary>A driver's or vehicle's field, with its company's number, name and RFC (identificador).</summary>
    Private Function DeLaFlota(ByVal r As XElement) As Func(Of String, Object)
        Return Function(c)
                   Select Case c
                       Case "nidempresa" : Return r.@empresa
                       Case "nombre_empresa" : Return NombreEmpresa(r.@empresa)
                       Case "identificador" : Return Datos.Empresa(r.@empresa)?.@rfc
                       Case Else : Return De(r)(c)
                   End Select
               End Function
    End Function

    Private Function Escalas(ByVal filtro As Func(Of XElement, Boolean), ByVal campos As String) As List(Of XElement)
        Return Tabla("escalas").Where(filtro).OrderBy(Function(e) e.@eta).Select(Function(e) Obj("r", NsClases, campos, Function(c) Escala(e, c))).ToList()
    End Function

    ''' <summary>One field of a vessel call as the Programados/Atracados/Fondeados classes name it; dates dd/MM/yyyy, hours HH:mm.</summary>
    Public Function Escala(ByVal e As XElement, ByVal campo As String) As String
        Dim b As XElement = Buscar("buques", "buque", e.@buque)
        Dim naviera As XElement = ControlEJB.EmpresaDeNaviera(e.@naviera)
        Select Case campo
            Case "vid", "buque", "naviera", "calado", "causa", "toneladas", "tons"
                Return If(e.Attribute(If(campo = "tons", "toneladas", campo))?.Value, If(b?.Attribute(campo)?.Value, ""))
            Case "nombuque" : Return If(CStr(b?.@desc_buque), "")
            Case "paisbuque", "nompais", "bandera" : Return If(CStr(Buscar("paises", "pais", b?.@pais)?.@nom_pais), "")
            Case "registro" : Return If(CStr(b?.@numeral), "")
            Case "eslora", "manga" : Return If(b?.Attribute(campo)?.Value, "")
            Case "muelle", "muellepro" : Return If(CStr(Buscar("muelles", "muelle", e.@muelle)?.@nombre), "")
            Case "nidmuelle" : Return If(CStr(e.@muelle), "")
            Case "muelle_planeado" : Return If(CStr(Buscar("muelles", "muelle", e.@muelleplaneado)?.@nombre), "")
            Case "dc", "DC" : Return If(CStr(e.@dc), "")
            Case "descripcarga" : Return If(CStr(e.@carga), "")
            Case "origendestino", "paisorigen" : Return NombrePuerto(e.@origen)
            Case "paisdestino" : Return NombrePuerto(e.@destino)
            Case "nommaniobrista", "Maniobrista" : Return If(CStr(Buscar("empresas", "sip_maniobrista", e.@maniobrista)?.@nombre), "")
            Case "nomnaviera" : Return If(CStr(naviera?.@nombre), "")
            Case "feta", "heta" : Return Parte(e.@eta, campo)
            Case "fetf", "hetf", "etf" : Return Parte(e.@etf, campo)
            Case "ffondeo", "hfondeo" : Return Parte(e.@fondeo, campo)
            Case "fatraque", "hatraque" : Return Parte(e.@atraque, campo)
            Case "tmanifiesto" : Return If(Tabla("mercancias").Any(Function(m) m.@vid = e.@vid), "S", "N")
            Case "tplaneacion" : Return If(TodosLosDocumentos().Any(Function(d) d.@tipo = "7" AndAlso DelCuerpo(d, "nidviaje") = e.@vid), "S", "N")
            Case "enmienda" : Return "0"
            Case "horasoperadas", "turnos"
                ' The call's operating time: whole hours from eta to etf, in shifts of 8 hours.
                Dim horas As Double = If(Fecha(e.@eta).HasValue AndAlso Fecha(e.@etf).HasValue, Math.Max(0, Math.Round((Fecha(e.@etf).Value - Fecha(e.@eta).Value).TotalHours)), 0)
                Return CStr(If(campo = "turnos", Math.Ceiling(horas / 8), horas))
            Case Else : Return ""
        End Select
    End Function

    Private Function NombrePuerto(ByVal puerto As String) As String
        Dim x As XElement = Buscar("puertos", "puerto", puerto)
        Return If(x Is Nothing, "", x.@nom_puerto & "-" & x.@pais)
    End Function

    ''' <summary>The date (dd/MM/yyyy) or hour (HH:mm, for fields starting with h) of a stored date.</summary>
    Private Function Parte(ByVal valor As String, ByVal campo As String) As String
        Dim f As Date? = Fecha(valor)
        If Not f.HasValue Then Return ""
        Return f.Value.ToString(If(campo.StartsWith("h"), "HH:mm", "dd/MM/yyyy"), CultureInfo.InvariantCulture)
    End Function

End Module
