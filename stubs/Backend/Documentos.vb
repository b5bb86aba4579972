' Stand-in for the port's business server: the document workflow that EdiControl and ControlEJB share.
' A document gets its header from EncabezadoDocumento (state 0), its body from the *Documento operation of its
' type ("I" stores it: state 2, at the creator's company and assigned to the creator), and moves along its
' flow of companies with ControlDeFlujos (each signature passes it to the next company, the last one ends it
' in state 4; a rejection sends it back to the creator in state 1). State numbers, as the client reads them:
' 0 en elaboración, 1 rechazado, 2 pendiente de aprobación (in flow), 4 terminado, 5 cancelado; the client
' itself shows 100 nuevo, 101 nuevo a guardar, 102 en proceso siguiente and 104 en revisión.
Public Module Documentos

    Public ReadOnly NsClases As XNamespace = "http://wsclases"
    Public ReadOnly NsEjb As XNamespace = "http://ediejbcontrol/"

    Public Const ESTADO_ELABORACION As String = "0"
    Public Const ESTADO_RECHAZADO As String = "1"
    Public Const ESTADO_PENDIENTE As String = "2"
    Public Const ESTADO_TERMINADO As String = "4"
    Public Const ESTADO_CANCELADO As String = "5"

    ''' <summary>Creates a document of the type: nid, code, date, state 0, its flow of companies.</summary>
    Public Function Crear(ByVal tipo As String, ByVal empresa As String, ByVal usuario As String, ByVal destino As String) As XElement
        Dim t As XElement = Buscar("tiposdocumento", "nid", tipo)
        If t Is Nothing OrElse Datos.Empresa(empresa) Is Nothing Then Return Nothing
        usuario = If(usuario, "")
        Dim nid As Long = Siguiente("documento")
        ' The flow: the creating company, then the destination company when one is given (SAM M3 goes to
        ' each destination), else the companies the document type names (the port authority, customs ...).
        Dim flujo As New List(Of String) From {empresa}
        Dim siguientes() As String = If(Not String.IsNullOrEmpty(destino) AndAlso destino <> "0" AndAlso Datos.Empresa(destino) IsNot Nothing, {destino}, Lista(t.@flujo))
        For Each e As String In siguientes
            If Not flujo.Contains(e) Then flujo.Add(e)
        Next
        Dim d As New XElement("documento", New XAttribute("nid", nid), New XAttribute("codigo", t.@codigo & "-" & nid.ToString("000000")),
            New XAttribute("tipo", tipo), New XAttribute("fecha", Ahora()), New XAttribute("empresa", empresa), New XAttribute("usuario", usuario),
            New XAttribute("destino", If(destino, "")), New XAttribute("estado", ESTADO_ELABORACION), New XAttribute("flujo", String.Join(" ", flujo)),
            New XAttribute("paso", 0), New XAttribute("autoasignado", usuario))
        Agregar(d)
        Incidencia(d, empresa, usuario, "Documento creado")
        Return d
    End Function

    Public Function EmpresaFlujo(ByVal d As XElement) As String
        Return Lista(d.@flujo)(CInt(d.@paso))
    End Function

    Public Function NombreEstado(ByVal estado As String) As String
        Return If(CStr(Buscar("estados", "nid", estado)?.@nombre), "")
    End Function

    Public Function NombreTipo(ByVal tipo As String) As String
        Return If(CStr(Buscar("tiposdocumento", "nid", tipo)?.@nombre), "")
    End Function

    ''' <summary>Role of the flow step: 1 (operador) at the creator's company, 2 (administrador) at the reviewing ones.</summary>
    Public Function RolFlujo(ByVal d As XElement) As String
        Return If(d.@paso = "0", "1", "2")
    End Function

    Public Sub Incidencia(ByVal d As XElement, ByVal empresa As String, ByVal usuario As String, ByVal texto As String)
        d.Add(New XElement("incidencia", New XAttribute("nid", d.Elements("incidencia").Count() + 1), New XAttribute("fecha", Ahora()),
            New XAttribute("empresa", If(empresa, "")), New XAttribute("usuario", If(usuario, "")), New XAttribute("estado", d.@estado), New XAttribute("texto", If(texto, ""))))
        Cambiado(d)
    End Sub

    ''' <summary>The stored body (ModProgramacion, ClsAduanaMultiple ... as the client sent it), or Nothing.</summary>
    Public Function Cuerpo(ByVal d As XElement) As XElement
        Return d?.Element("cuerpo")
    End Function

    ''' <summary>The body renamed for the reply: its children keep the namespace the client wrote them in.</summary>
    Public Function CuerpoParaRespuesta(ByVal nid As String) As XElement
        Dim c As XElement = Cuerpo(Documento(nid))
        Return If(c Is Nothing, Nothing, New XElement("r", c.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration), c.Nodes()))
    End Function

    ''' <summary>
    ''' Stores the body of a *Documento operation under the document its niddocumento names and answers the
    ''' body's own id (a number) as the callers expect; a text answer means an error. I inserts (new body id,
    ''' the document enters its flow), U updates (a rejected document goes back to pending), G approves (the
    ''' port authority gives the arrival notice its voyage and the multiple request its entry folio), A
    ''' rectifies, X cancels (request, refusal with motivoNocancelacion, or approval).
    ''' </summary>
    Public Function Guardar(ByVal cuerpoRecibido As XElement, ByVal transaccion As String, ByVal empresa As String, ByVal usuario As String, Optional ByVal elemento As String = "cuerpo") As String
        If cuerpoRecibido Is Nothing Then Return "ERROR: no se recibio el documento"
        Dim d As XElement = Documento(Valor(cuerpoRecibido, "niddocumento"))
        If d Is Nothing Then Return "ERROR INSERT: no existe el documento " & Valor(cuerpoRecibido, "niddocumento")
        Dim nuevo As New XElement(elemento, cuerpoRecibido.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration), cuerpoRecibido.Nodes())
        Dim anterior As XElement = d.Element(elemento)
        Dim id As String = Valor(nuevo, "nid")
        If transaccion = "I" OrElse (String.IsNullOrEmpty(id) AndAlso anterior Is Nothing) Then
            id = CStr(Siguiente("registro"))
        ElseIf String.IsNullOrEmpty(id) OrElse Not IsNumeric(id) Then
            id = Valor(anterior, "nid")
        End If
        Poner(nuevo, "nid", id)
        ' The rows of the notice's lists get their parent's id (the client cannot know it on the first save).
        For Each hijo As XElement In nuevo.Elements().SelectMany(Function(x) x.Elements()).Where(Function(x) x.Name.LocalName = "nidavisoarribo" AndAlso x.Value = "").ToList()
            Poner(hijo.Parent, "nidavisoarribo", id)
        Next
        For Each par As KeyValuePair(Of String, String) In Intactas
            If anterior IsNot Nothing AndAlso Valor(nuevo, par.Key) = "N" AndAlso Not nuevo.Elements().Any(Function(x) x.Name.LocalName = par.Value AndAlso x.HasElements) Then
                nuevo.Elements().Where(Function(x) x.Name.LocalName = par.Value).Remove()
                nuevo.Add(anterior.Elements().Where(Function(x) x.Name.LocalName = par.Value))
            End If
        Next
        anterior?.Remove()
        d.Add(nuevo)
        d.SetAttributeValue("de" & elemento, cuerpoRecibido.Name.LocalName)
        Dim texto As String = "Documento actualizado"
        Select Case transaccion
            Case "I"
                If d.@estado = ESTADO_ELABORACION Then
                    d.@estado = ESTADO_PENDIENTE
                    d.@paso = "0"
                    d.@autoasignado = If(usuario, "")
                End If
                texto = "Documento guardado"
            Case "U"
                If d.@estado = ESTADO_RECHAZADO Then d.@estado = ESTADO_PENDIENTE
            Case "G"
                texto = "Documento aprobado"
                If d.@tipo = "3" AndAlso String.IsNullOrEmpty(Valor(nuevo, "nidviaje")) Then Poner(nuevo, "nidviaje", Viaje(d))
                If d.@tipo = "10" AndAlso String.IsNullOrEmpty(Valor(nuevo, "folio_entrada")) Then Poner(nuevo, "folio_entrada", FolioEntrada(d, nuevo))
            Case "A"
                texto = "Documento rectificado"
            Case "X"
                texto = Cancelacion(d, nuevo, empresa, usuario)
        End Select
        Incidencia(d, empresa, usuario, texto)
        Return id
    End Function

    ''' <summary>A list the client leaves out when its modifico flag is "N" (not touched) keeps what was stored.</summary>
    Private ReadOnly Intactas As New Dictionary(Of String, String) From {
        {"modificoPersonal", "personal"}, {"modificoVehiculos", "vehiculos"},
        {"modifico_operaciones", "avisoArriboOperaciones"}, {"modifico_navieras", "avisoArriboNavieras"},
        {"modifico_maniobristas", "avisoArriboManiobristas"}, {"modifico_archivos", "avisoArriboArchivos"}}

    Private Function Cancelacion(ByVal d As XElement, ByVal c As XElement, ByVal empresa As String, ByVal usuario As String) As String
        If Not String.IsNullOrEmpty(Valor(c, "motivoNocancelacion")) Then
            ' Refused: the document goes back to the state it had before the request.
            d.@estado = If(d.@estadoprevio, d.@estado)
            d.@autoasignado = ""
            Return "Cancelación no aprobada: " & Valor(c, "motivoNocancelacion")
        End If
        Dim aprobada As Boolean = {"1", "S", "true"}.Contains(If(Valor(c, "seApruebaCancelacion"), "")) OrElse (d.@tipo <> "3" AndAlso empresa = "1")
        If aprobada Then
            d.@estado = ESTADO_CANCELADO
            d.@autoasignado = ""
            If d.@tipo = "3" Then
                Poner(c, "estadoDelBuque", "X")
                Buscar("escalas", "vid", Valor(c, "nidviaje"))?.SetAttributeValue("estado", "X")
            End If
            Return "Cancelación aprobada"
        End If
        ' A request: the document goes to the port authority, unassigned, to approve or refuse it.
        Dim flujo As List(Of String) = Lista(d.@flujo).ToList()
        If Not flujo.Contains("1") Then
            flujo.Add("1")
            d.@flujo = String.Join(" ", flujo)
        End If
        d.@paso = CStr(flujo.IndexOf("1"))
        d.SetAttributeValue("estadoprevio", d.@estado)
        d.@estado = ESTADO_PENDIENTE
        d.@autoasignado = ""
        Return "Solicitud de cancelación: " & Valor(c, "motivocancelacion") & Valor(c, "motivoCancelacion")
    End Function

    ''' <summary>
    ''' ControlDeFlujos: "1" signed (or rejected when pRechazo is "1"), "2" the user's company is not the one
    ''' the document waits for (or another user holds it), "3" no such document or not in a state to sign.
    ''' The last signature of an arrival notice answers the voyage number it creates (the client shows it).
    ''' </summary>
    Public Function Flujo(ByVal empresa As String, ByVal usuario As String, ByVal nid As String, ByVal rechazo As String, ByVal motivo As String) As String
        Dim d As XElement = Documento(nid)
        If d Is Nothing Then Return "3"
        If EmpresaFlujo(d) <> empresa Then Return "2"
        If d.@autoasignado <> "" AndAlso d.@autoasignado <> usuario Then Return "2"
        If d.@estado <> ESTADO_PENDIENTE AndAlso d.@estado <> ESTADO_RECHAZADO Then Return "3"
        If rechazo = "1" Then
            d.@estado = ESTADO_RECHAZADO
            d.@paso = "0"
            d.@autoasignado = d.@usuario
            Incidencia(d, empresa, usuario, "Rechazado: " & motivo)
            Return "1"
        End If
        Dim pasos() As String = Lista(d.@flujo)
        Dim paso As Integer = CInt(d.@paso) + 1
        d.@autoasignado = ""
        If paso < pasos.Length Then
            d.@paso = CStr(paso)
            d.@estado = ESTADO_PENDIENTE
            Incidencia(d, empresa, usuario, "Firmado, turnado a " & NombreEmpresa(pasos(paso)))
            Return "1"
        End If
        d.@estado = ESTADO_TERMINADO
        Incidencia(d, empresa, usuario, "Firmado, documento terminado")
        Return Terminar(d)
    End Function

    ''' <summary>What the last signature does to the port's data, by document type.</summary>
    Private Function Terminar(ByVal d As XElement) As String
        Dim c As XElement = Cuerpo(d)
        Select Case d.@tipo
            Case "3"    ' arrival notice: a scheduled call with a new voyage number
                Dim vid As String = Viaje(d)
                If c IsNot Nothing Then Poner(c, "nidviaje", vid)
                Return vid
            Case "5"    ' schedule change: the call takes the new berth and dates
                Dim escala As XElement = Buscar("escalas", "vid", Valor(c, "nidviaje"))
                If escala IsNot Nothing Then
                    If Num(Valor(c, "nidmuelle")) > 0 Then escala.@muelle = Valor(c, "nidmuelle")
                    If Fecha(Valor(c, "fechaeta")).HasValue Then escala.@eta = Fecha(Valor(c, "fechaeta")).Value.ToString("yyyy-MM-dd HH:mm:ss")
                    If Fecha(Valor(c, "fechaetf")).HasValue Then escala.@etf = Fecha(Valor(c, "fechaetf")).Value.ToString("yyyy-MM-dd HH:mm:ss")
                    If Num(Valor(c, "calado")) > 0 Then escala.@calado = Valor(c, "calado")
                End If
            Case "8"    ' payment: the goods paid for count as invoiced
                For Each m As XElement In If(c?.Descendants().Where(Function(x) x.Name.LocalName = "incidenciaPago_mercancias" OrElse x.Name.LocalName = "elementIPM"), Enumerable.Empty(Of XElement)())
                    Dim g As XElement = Tabla("mercancias").FirstOrDefault(Function(r) r.@vid = Valor(m, "vid") AndAlso r.@id_mcia = Valor(m, "id_mcia") AndAlso r.@ptda_mcia = Valor(m, "ptda_mcia"))
                    If g IsNot Nothing Then
                        g.@cantidad_fact = g.@cantidad
                        g.@peso_fact = g.@peso
                    End If
                Next
        End Select
        Return "1"
    End Function

    ''' <summary>The voyage of an arrival notice: a new scheduled call (escala) built from the notice, once.</summary>
    Private Function Viaje(ByVal d As XElement) As String
        Dim c As XElement = Cuerpo(d)
        Dim vid As String = Valor(c, "nidviaje")
        If Not String.IsNullOrEmpty(vid) AndAlso Num(vid) > 0 Then Return vid
        vid = CStr(Siguiente("viaje"))
        Dim nav As XElement = Datos.Empresa(d.@empresa)
        Dim maniobrista As String = c?.Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "nidempresa" AndAlso x.Parent.Name.LocalName = "avisoArriboManiobristas")?.Value
        Dim eta As Date? = Fecha(If(Valor(c, "fechaEta"), Valor(c, "fechaeta")))
        Dim etf As Date? = Fecha(If(Valor(c, "fechaEtf"), Valor(c, "fechaetf")))
        Seccion("escalas").Add(New XElement("escala", New XAttribute("vid", vid), New XAttribute("buque", If(Valor(c, "nidbuque"), "")),
            New XAttribute("estado", "P"), New XAttribute("eta", If(eta.HasValue, eta.Value.ToString("yyyy-MM-dd HH:mm:ss"), Ahora())),
            New XAttribute("etf", If(etf.HasValue, etf.Value.ToString("yyyy-MM-dd HH:mm:ss"), "")), New XAttribute("muelle", ""),
            New XAttribute("naviera", If(CStr(nav?.@sip_naviera), "")), New XAttribute("maniobrista", If(CStr(Datos.Empresa(maniobrista)?.@sip_maniobrista), "")),
            New XAttribute("origen", If(Valor(c, "nidpuertoOrigen"), If(Valor(c, "nidpuerto_origen"), ""))), New XAttribute("destino", If(Valor(c, "nidpuertoDestino"), If(Valor(c, "nidpuerto_destino"), ""))),
            New XAttribute("carga", If(Valor(c, "desccargaimpo"), "")), New XAttribute("toneladas", Texto(Num(If(Valor(c, "tonelajeImpo"), Valor(c, "tonelaje_impo"))) + Num(If(Valor(c, "tonelajeExpo"), Valor(c, "tonelaje_expo"))))),
            New XAttribute("calado", If(Valor(c, "calado"), ""))))
        If c IsNot Nothing Then Poner(c, "nidviaje", vid)
        Return vid
    End Function

    ''' <summary>The entry folio of an approved multiple request, with its entry request (SolEntrada) record.</summary>
    Private Function FolioEntrada(ByVal d As XElement, ByVal c As XElement) As String
        Dim folio As String = CStr(Siguiente("folio"))
        Dim puerto As String = If(Valor(c, "puerto_destino"), "")
        Seccion("solicitudesentrada").Add(New XElement("solicitud", New XAttribute("FOLIO_ENTRADA", folio), New XAttribute("FENTRADA", ""),
            New XAttribute("PUERTO", puerto), New XAttribute("NPUERTO", If(CStr(Buscar("puertos", "puerto", puerto)?.@nom_puerto), "")),
            New XAttribute("BUQUE", If(Valor(c, "buque"), "")), New XAttribute("NBUQUE", If(Valor(c, "nombre_buque"), "")), New XAttribute("ARTICULO", If(Valor(c, "articulo"), "")),
            New XAttribute("REGIMEN", If(Valor(c, "regimen"), "")), New XAttribute("PATENTE", If(Valor(c, "patente"), "")), New XAttribute("ESTADO", "A"), New XAttribute("STATUS", "A"),
            New XAttribute("PEDIMENTO", If(Valor(c, "pedimento"), "")), New XAttribute("FSOLICITUD", Date.Today.ToString("dd/MM/yyyy")), New XAttribute("TRAFICO", If(Valor(c, "tipo_maniobra"), "")),
            New XAttribute("FETA", If(Valor(c, "feta"), "")), New XAttribute("BOOKING", If(Valor(c, "booking"), "")), New XAttribute("VID", If(Valor(c, "vid"), "")),
            New XAttribute("REGISTRO", If(Valor(c, "registro"), "")), New XAttribute("CLIENTE", If(Valor(c, "cliente"), "")), New XAttribute("RFC", If(Valor(c, "rfc"), "")),
            New XAttribute("niddocumento", d.@nid)))
        Return folio
    End Function

    ''' <summary>Autoasignaciones: "1" the document is now the user's, "0" it waits for another company or user.</summary>
    Public Function Asignar(ByVal empresa As String, ByVal usuario As String, ByVal nid As String) As String
        Dim d As XElement = Documento(nid)
        If d Is Nothing OrElse EmpresaFlujo(d) <> empresa Then Return "0"
        If d.@autoasignado <> "" AndAlso d.@autoasignado <> usuario Then Return "0"
        d.@autoasignado = usuario
        Incidencia(d, empresa, usuario, "Asignado a " & NombreUsuario(usuario))
        Return "1"
    End Function

    ''' <summary>
    ''' Documents a company sees: evento "C" those it created, "R" those its flow has reached (it received
    ''' them; a document whose flow is its creator alone, its creator), anything else both; the port authority's
    ''' administrator (administrador "1") sees all.
    ''' </summary>
    Public Function Visibles(ByVal empresa As String, ByVal evento As String, ByVal administrador As String) As IEnumerable(Of XElement)
        Return TodosLosDocumentos().Where(Function(d)
                                              If administrador = "1" AndAlso empresa = "1" Then Return True
                                              Dim creado As Boolean = d.@empresa = empresa
                                              Dim recibido As Boolean = Lista(d.@flujo).Skip(1).Take(CInt(d.@paso)).Contains(empresa) OrElse (creado AndAlso Lista(d.@flujo).Length = 1)
                                              Select Case evento
                                                  Case "C" : Return creado
                                                  Case "R" : Return recibido
                                                  Case Else : Return creado OrElse recibido
                                              End Select
                                          End Function)
    End Function

    ''' <summary>A field of the document's body (nidbuque, nidviaje ...) under any of the names the types use.</summary>
    Public Function DelCuerpo(ByVal d As XElement, ParamArray nombres() As String) As String
        Dim c As XElement = Cuerpo(d)
        If c Is Nothing Then Return ""
        For Each n As String In nombres
            Dim v As String = Valor(c, n)
            If Not String.IsNullOrEmpty(v) Then Return v
        Next
        Return ""
    End Function

    Public Function Contiene(ByVal texto As String, ByVal buscado As String) As Boolean
        Return String.IsNullOrEmpty(buscado) OrElse If(texto, "").IndexOf(buscado, StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    ''' <summary>Filter on the creation date: inicio/fin as the client sends them, either may be empty.</summary>
    Public Function EnRango(ByVal fecha_ As String, ByVal inicio As String, ByVal fin As String) As Boolean
        Dim f As Date? = Fecha(fecha_)
        If Not f.HasValue Then Return True
        If Fecha(inicio).HasValue AndAlso f.Value < Fecha(inicio).Value Then Return False
        ' An end at midnight (or a bare date) takes in that whole day.
        If Fecha(fin).HasValue AndAlso f.Value >= Fecha(fin).Value.AddDays(If(Fecha(fin).Value.TimeOfDay = TimeSpan.Zero, 1, 0)) Then Return False
        Return True
    End Function

    ''' <summary>The header (WSEDIV2Control.Documentos) of a document, plain text as the callers read it.</summary>
    Public Function Encabezado(ByVal d As XElement) As XElement
        Dim valores As New Dictionary(Of String, Object) From {
            {"nid", d.@nid}, {"fechacreacion", d.@fecha}, {"codigo", d.@codigo}, {"nidusuario", d.@usuario}, {"nidempresa", d.@empresa},
            {"tipodocumento", d.@tipo}, {"nombre_tipodocumento", NombreTipo(d.@tipo)}, {"nombre_empresa", NombreEmpresa(d.@empresa)},
            {"nombre_usuario", NombreUsuario(d.@usuario)}, {"nombre_estadodoc", NombreEstado(d.@estado)}, {"nombre_empresa_estado", NombreEmpresa(EmpresaFlujo(d))},
            {"nidempresa_proceso", EmpresaFlujo(d)}, {"nidestado_proceso", d.@estado}, {"nidautoasignado", d.@autoasignado},
            {"nombre_autoasignado", NombreUsuario(d.@autoasignado)}, {"nidrol_usuario", RolFlujo(d)}, {"nombre_rol_proceso", If(RolFlujo(d) = "1", "Operador", "Administrador")}}
        Return Obj("r", NsClases, "nid fechacreacion codigo nidusuario nidempresa tipodocumento nombre_tipodocumento nombre_empresa nombre_usuario nombre_estadodoc nombre_empresa_estado nidempresa_proceso nidestado_proceso nidautoasignado nombre_autoasignado nidrol_usuario nombre_rol_proceso", Function(c) valores(c))
    End Function

End Module
