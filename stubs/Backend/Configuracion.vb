' Stand-in for the port's business server: the Configuracion service (ConfiguracionEJBWebServiceService,
' namespace http://configuracion/), which both updater 001 and VALMELIX's login ask for the configuration of
' their service type: the service URLs (pointing at this server), widgets and the signature types.
Public Module Configuracion

    Private ReadOnly Ns As XNamespace = "http://configuracion/"

    Public Function Atender(ByVal p As Peticion) As Object
        If p.Operacion = "queryConfiguracionPortipo" Then Return PorTipo(p.P("String_1"))
        Throw New NotSupportedException("Configuracion." & p.Operacion & " no está en este servidor")
    End Function

    ''' <summary>
    ''' String_1 is "&lt;tiposervicio&gt;" (001) or "&lt;tiposervicio&gt;-&lt;nidempresa&gt;" (VALMELIX): I internal, E external.
    ''' An unknown type answers nil. The signature types are those of every company plus the company's own.
    ''' </summary>
    Private Function PorTipo(ByVal clave As String) As XElement
        Dim partes() As String = If(clave, "").Split("-"c)
        Dim tipo As XElement = Buscar("tiposervicio", "clave", partes(0))
        If tipo Is Nothing Then Return Nothing
        Dim empresa As String = If(partes.Length > 1, partes(1), "")
        Dim conf As XElement = Seccion("configuracion")
        Dim urls As New List(Of String()) From {
            New String() {"CONTROL", Base & "EdiControl"}, New String() {"CONTROLEJB", Base & "ControlEJB"}, New String() {"CATALOGOS", Base & "EdiCatalogos"},
            New String() {"CATALOGOSEJB", Base & "CatalogosEJB"}, New String() {"OPERACIONBUQUES", Base & "OperacionBuques"}, New String() {"CONFIGURACION", Base & "Configuracion"},
            New String() {"FIRMAEMPRESA", If(conf.@firmapermitida, "0")}, New String() {"VISOR", Base & "paginas/VISOR"}, New String() {"CFD", Base & "paginas/CFD"},
            New String() {"PROGRAMADOSHISTORIA", Base & "paginas/PROGRAMADOSHISTORIA"}, New String() {"ESTADOCUENTA", Base & "paginas/ESTADOCUENTA"}}
        Dim valores As New Dictionary(Of String, Object) From {
            {"validarfiel", conf.@validarfiel}, {"actualizador", conf.@actualizador}, {"nid", tipo.@nid},
            {"configuracionWsurlList", urls.Select(Function(u, i) Obj(Ns + "configuracionWsurlList", Ns, "servicio nid# url", Function(c) If(c = "servicio", u(0), If(c = "url", u(1), CStr(i + 1)))))},
            {"configuracionWidgetsList", conf.Elements("widget").Select(Function(w) Obj(Ns + "configuracionWidgetsList", Ns, "nid# widget cbaja id", De(w)))},
            {"requiereActualizar", tipo.@requiereActualizar}, {"firmapermitida", conf.@firmapermitida}, {"validareconomia", conf.@validareconomia},
            {"configuracionActualizacionList", Obj(Ns + "configuracionActualizacionList", Ns, "nid# url nidconfiguracion#", Function(c) If(c = "url", Base & "files/" & tipo.@paquete, tipo.@nid))},
            {"tiposervicio", tipo.@clave},
            {"configuracionTipoFirmaList", conf.Elements("tipofirma").Where(Function(t) t.@empresa = "" OrElse t.@empresa = empresa).Select(Function(t) Obj(Ns + "configuracionTipoFirmaList", Ns, "nid tipofirma", De(t)))}}
        Return Obj("r", Ns, "configuracionOtrosList validarfiel actualizador nid# configuracionWsurlList configuracionWidgetsList requiereActualizar firmapermitida validareconomia configuracionActualizacionList tiposervicio configuracionTipoFirmaList",
            Function(c) If(valores.ContainsKey(c), valores(c), Enumerable.Empty(Of XElement)()))
    End Function

End Module
