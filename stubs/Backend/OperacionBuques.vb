' Stand-in for the port's business server: the OperacionBuques service (namespace
' http://lorvotix.operacionbuques.business/), where the stevedores report a vessel's operation, and the reading
' of those reports that ControlEJB's EstadisticaConsulta answers.
Public Module OperacionBuques

    Private ReadOnly Ns As XNamespace = "http://lorvotix.operacionbuques.business/"

    Public Function Atender(ByVal p As Peticion) As Object
        If p.Operacion = "AddDataBuques" Then
            p.Cambio = True
            Return AddDataBuques(p)
        End If
        Throw New NotSupportedException("OperacionBuques." & p.Operacion & " no está en este servidor")
    End Function

    ''' <summary>
    ''' Stores the report (header EncBuques and the four detail lists) of a voyage: "I" a new report, "U" the
    ''' report of the same voyage, stevedore, berth and traffic. HeaderAuth carries the user (username) and its
    ''' company (password). The answer says "Exitosamente" on success, as the caller checks; else the reason.
    ''' </summary>
    Private Function AddDataBuques(ByVal p As Peticion) As String
        Dim u As XElement = Datos.Usuario(p.Campo("HeaderAuth_1", "username"))
        If u Is Nothing OrElse u.@empresa <> p.Campo("HeaderAuth_1", "password") Then Return "Usuario no autorizado para reportar operaciones"
        Dim enc As XElement = p.E("EncBuques_2")
        If enc Is Nothing Then Return "No se recibió el encabezado de la operación"
        Dim campo = Function(n As String) If(Valor(enc, n), "")
        If Buscar("escalas", "vid", campo("vid")) Is Nothing Then Return "El viaje " & campo("vid") & " no existe"
        Dim reporte As XElement = Nothing
        If campo("transaccion") = "U" Then
            reporte = Tabla("reportes").FirstOrDefault(Function(r) r.@vid = campo("vid") AndAlso r.@maniobrista = campo("maniobrista") AndAlso r.@muelle = campo("muelle") AndAlso r.@trafico = campo("trafico"))
        End If
        If reporte Is Nothing Then
            reporte = New XElement("reporte", New XAttribute("idencabezado", Siguiente("reporte")), New XAttribute("dfcreacion", Ahora()))
            Seccion("reportes").Add(reporte)
        End If
        reporte.RemoveNodes()
        For Each n As String In {"vid", "maniobrista", "muelle", "naviera", "trafico"}
            reporte.SetAttributeValue(n, campo(n))
        Next
        reporte.SetAttributeValue("inicioop", Normal(campo("inicioOp")))
        reporte.SetAttributeValue("finop", Normal(campo("finOp")))
        reporte.SetAttributeValue("usuario", u.@nid)
        reporte.SetAttributeValue("estado", "A")
        For Each lista_ As String() In {New String() {"arrayOfDetGral_3", "gral"}, New String() {"arrayOfDetCont_4", "cont"}, New String() {"arrayOfDetVehiculos_5", "veh"}, New String() {"arrayOfDetTiempos_6", "tiempo"}}
            Dim i As Integer = 0
            For Each d As XElement In p.Lista(lista_(0))
                i += 1
                reporte.Add(New XElement(lista_(1), New XAttribute("n", i), d.Elements().Where(Function(x) x.Attribute(Servidor.Xsi + "nil") Is Nothing).Select(Function(x) New XAttribute(x.Name.LocalName, x.Value))))
            Next
        Next
        Return "Datos Guardados Exitosamente, reporte " & reporte.@idencabezado
    End Function

    Private Function Normal(ByVal fecha_ As String) As String
        Dim f As Date? = Fecha(fecha_)
        Return If(f.HasValue, f.Value.ToString("yyyy-MM-dd HH:mm:ss"), fecha_)
    End Function

    ''' <summary>
    ''' EstadisticaConsulta: modo 0 the reports of a period (inicio/fin) of a stevedore (all when none is
    ''' given), modo 1 the report numbered id; as ClsEncoper with the names of vessel, line, berth and stevedore.
    ''' </summary>
    Public Function Consulta(ByVal modo As String, ByVal id As String, ByVal inicio As String, ByVal fin As String, ByVal maniobrista As String) As List(Of XElement)
        Dim ns As XNamespace = Documentos.NsEjb
        Dim reportes As IEnumerable(Of XElement) = Tabla("reportes")
        If modo = "1" Then
            reportes = reportes.Where(Function(r) r.@idencabezado = id)
        Else
            reportes = reportes.Where(Function(r) (Num(maniobrista) = 0 OrElse r.@maniobrista = maniobrista) AndAlso EnRango(r.@inicioop, inicio, fin))
        End If
        Dim comun = Function(r As XElement, d As XElement, c As String) As Object
                        Select Case c
                            Case "idencabezado", "vid", "maniobrista", "muelle", "trafico" : Return r.Attribute(c).Value
                            Case "cprocesado" : Return "S"
                            Case "nomvia" : Return Buscar("vias", "via", d.@via)?.@nombre
                            Case "nomequipo" : Return Buscar("equipos", "equipo", d.@cveequipo)?.@desc_equipo
                            Case "nomproducto" : Return Buscar("productos", "producto", d.@cveproducto)?.@nom_producto
                            Case "nomembalaje" : Return Buscar("embalajes", "embalaje", d.@embalaje)?.@desc_embalaje
                            Case "nommarca" : Return Buscar("marcas", "marca", d.@marca)?.@desc_marca
                            Case "nommodelo" : Return Buscar("modelos", "modelo", d.@modelo)?.@desc_modelo
                            Case "nomdemora" : Return Buscar("demoras", "Demora", d.@tiposuceso)?.@DescDemora
                            Case "nomsucesos" : Return Buscar("sucesos", "Suceso", d.@cvedemora)?.@DescSuceso
                            Case "iddetalle", "iddetopercont", "iddetvehi", "iddettiempos" : Return r.@idencabezado & d.@n.PadLeft(3, "0"c)
                            Case Else : Return d.Attribute(c)?.Value
                        End Select
                    End Function
        Return reportes.Select(Function(r)
                   Dim e As XElement = Buscar("escalas", "vid", r.@vid)
                   Return Obj("r", ns, "ptdaBuqMuelle# nommaniobrista detopergral maniobrista# nommuelle muelle# dfcreacion nombuque inicioop naviera# finop nomnaviera cprocesado detopertiempos detvehiculos idencabezado# detopercont trafico vid# estado",
                       Function(c)
                           Select Case c
                               Case "ptdaBuqMuelle" : Return "1"
                               Case "nommaniobrista" : Return Buscar("empresas", "sip_maniobrista", r.@maniobrista)?.@nombre
                               Case "nommuelle" : Return Buscar("muelles", "muelle", r.@muelle)?.@nombre
                               Case "nombuque" : Return If(e Is Nothing, "", EdiCatalogos.Escala(e, "nombuque"))
                               Case "nomnaviera" : Return ControlEJB.EmpresaDeNaviera(r.@naviera)?.@nombre
                               Case "detopergral" : Return r.Elements("gral").Select(Function(d) Obj(ns + c, ns, "nomembalaje nomequipo nomproducto cveproducto# maniobrista# via muelle# toneladas# embalaje# cantidad# iddetalle# cprocesado cveequipo# idencabezado# trafico vid# cantidadeq# nomvia", Function(x) comun(r, d, x)))
                               Case "detopercont" : Return r.Elements("cont").Select(Function(d) Obj(ns + c, ns, "capacidad# nomequipo estadoconte maniobrista# via muelle# cantidad# cprocesado peso# cveequipo# idencabezado# iddetopercont# trafico vid# cantidadeq# nomvia", Function(x) comun(r, d, x)))
                               Case "detvehiculos" : Return r.Elements("veh").Select(Function(d) Obj(ns + c, ns, "nommarca iddetvehi# nomequipo maniobrista# via muelle# modelo cantidad# peso# cprocesado cveequipo# idencabezado# trafico vid# cantidadeq# nommodelo nomvia marca", Function(x) comun(r, d, x)))
                               Case "detopertiempos" : Return r.Elements("tiempo").Select(Function(d) Obj(ns + c, ns, "tiempo# cprocesado cvedemora# nomsucesos maniobrista# idencabezado# muelle# iddettiempos# trafico vid# tiposuceso# nomdemora", Function(x) comun(r, d, x)))
                               Case Else : Return r.Attribute(c)?.Value
                           End Select
                       End Function)
               End Function).ToList()
    End Function

End Module
