' Stand-in for the port's business server: the CatalogosEJB service (EdiSessionCatalogosWebServiceService,
' namespace http://ediejbutilerias/ for the operations and the data types).
Public Module CatalogosEJB

    Private ReadOnly Ns As XNamespace = "http://ediejbutilerias/"

    ''' <summary>Catalog operation -> (section of datos.xml, fields of the proxy's class in its order).</summary>
    Private ReadOnly Catalogos As New Dictionary(Of String, String()) From {
        {"catAreaAcceso", {"areasacceso", "nombre nid# cbaja#"}},
        {"catTipoTramiteAcceso", {"tipostramiteacceso", "nombre nid# cbaja#"}},
        {"catTipoAccesoPersonal", {"tiposaccesopersonal", "nombre nid# cbaja# codigo"}},
        {"catTipoPersonalAcceso", {"tipospersonalacceso", "nombre nid# cbaja# codigo"}},
        {"catTipoEmpresaAcceso", {"tiposempresaacceso", "nombre nid# cbaja#"}},
        {"catTipoSolicitudAcceso", {"tipossolicitudacceso", "nombre nid# cbaja#"}},
        {"catTipoArchivoAcceso", {"tiposarchivoacceso", "nombre nid# cbaja#"}},
        {"catTipoSolicitudTramiteAcceso", {"tipossolicitudtramite", "nidtipotramite# nidtiposolicitud#"}},
        {"catTipoEtiquetas", {"tiposetiqueta", "nid descripcion cbaja"}},
        {"catTipoUnidades", {"tiposunidad", "nid descripcion cbaja"}},
        {"catTipoTraspaleos", {"tipostraspaleo", "nid descripcion cbaja"}},
        {"catTipoCombustible", {"tiposcombustible", "nid descripcion cbaja"}}}

    Public Function Atender(ByVal p As Peticion) As Object
        Select Case p.Operacion
            Case "Causas_Fondeo" : Return Tabla("causasfondeo").Select(Function(r) Obj("r", Ns, "fondeo descripcion", De(r))).ToList()
            Case "Tipos_Buques" : Return Tabla("tiposbuque").Select(Function(r) Obj("r", Ns, "tipo_buq descripcion", De(r))).ToList()
            Case "catClienteFacturacion" : Return Clientes(p.P("String_1"), {p.P("String_2"), p.P("String_3")}, p.P("String_4"))
        End Select
        If Catalogos.ContainsKey(p.Operacion) Then
            Return Tabla(Catalogos(p.Operacion)(0)).Select(Function(r) Obj("r", Ns, Catalogos(p.Operacion)(1), De(r))).ToList()
        End If
        Throw New NotSupportedException("CatalogosEJB." & p.Operacion & " no está en este servidor")
    End Function

    ''' <summary>
    ''' Billing clients: String_1 "1" keeps the active ones; String_2 and String_3, when not empty, must appear in
    ''' the client's number, RFC or name; String_4, the customs agent (patente), keeps the clients its goods are
    ''' billed to. Numbers the data leaves blank go as 0.
    ''' </summary>
    Private Function Clientes(ByVal activos As String, ByVal filtros() As String, ByVal agente As String) As List(Of XElement)
        Dim delAgente As List(Of String) = Tabla("mercancias").Where(Function(m) m.@ag_aduanal = If(agente, "").Trim()).Select(Function(m) m.@cliente_facturar).ToList()
        Return Tabla("clientes").Where(Function(c) (activos <> "1" OrElse c.@activo = "1") AndAlso (If(agente, "").Trim() = "" OrElse delAgente.Contains(c.@cliente)) AndAlso
                                           filtros.All(Function(f) String.IsNullOrEmpty(f) OrElse Documentos.Contiene(c.@cliente & " " & c.@rfc & " " & c.@nombre, f.Trim()))) _
            .Select(Function(c) Obj("r", Ns, "numeroint tipocliente# activo# clasificacion# curp empresa# url estado# pais# calle delegacion contaclave# usamonedaext# sucursal cp# colonia contaclaveComplemento# apellidomat nombrecte vendedor# comentarios rfc fechabaja giro nombre contaclaveAnticipo# cliente# fechaalta email apellidopat persona# ciudad numeroext extranjero#",
                Function(n)
                    Dim v As String = c.Attribute(n)?.Value
                    If v Is Nothing AndAlso {"tipocliente", "activo", "clasificacion", "empresa", "estado", "pais", "contaclave", "usamonedaext", "cp", "contaclaveComplemento", "vendedor", "contaclaveAnticipo", "cliente", "persona", "extranjero"}.Contains(n) Then Return "0"
                    Return v
                End Function)).ToList()
    End Function

End Module
