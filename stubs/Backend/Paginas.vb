' Stand-in for the port's business server: the web pages VALMELIX opens in its browser, named by the URLs
' queryConfiguracionPortipo hands out (VISOR, CFD, PROGRAMADOSHISTORIA, ESTADOCUENTA), built from the data.
Public Module Paginas

    Public Function Pagina(ByVal nombre As String, ByVal q As System.Collections.Specialized.NameValueCollection) As String
        Select Case nombre.ToUpperInvariant()
            Case "VISOR" : Return Visor(q("p1"))
            Case "CFD"
                Return Html("Comprobantes de pago", {"Documento", "Fecha", "Empresa", "Estado", "Neto", "IVA", "Total"},
                    TodosLosDocumentos().Where(Function(d) d.@tipo = "8" AndAlso Cuerpo(d) IsNot Nothing).Select(Function(d) New String() {d.@codigo, d.@fecha, NombreEmpresa(d.@empresa), NombreEstado(d.@estado), DelCuerpo(d, "neto"), DelCuerpo(d, "iva"), DelCuerpo(d, "total")}))
            Case "PROGRAMADOSHISTORIA"
                Dim estados As New Dictionary(Of String, String) From {{"P", "Programado"}, {"A", "Atracado"}, {"F", "Fondeado"}, {"H", "Zarpado"}, {"X", "Cancelado"}}
                Return Html("Programación e histórico de buques", {"Viaje", "Buque", "Naviera", "Arribo", "Zarpe", "Muelle", "Estado"},
                    Tabla("escalas").OrderBy(Function(e) e.@eta).Select(Function(e) New String() {e.@vid, EdiCatalogos.Escala(e, "nombuque"), EdiCatalogos.Escala(e, "nomnaviera"), e.@eta, e.@etf, EdiCatalogos.Escala(e, "muelle"), If(estados.ContainsKey(e.@estado), estados(e.@estado), e.@estado)}))
            Case "ESTADOCUENTA"
                ' The shipping line's pending goods priced as port dues (service 2).
                Dim mercancias As List(Of XElement) = Tabla("mercancias").Where(Function(m) m.@naviera = q("naviera")).ToList()
                Dim cargos As List(Of XElement) = EdiControl.EstadoDeCuenta(mercancias, If(q("servicio"), "2"))
                Return Html("Estado de cuenta de la naviera " & NombreEmpresa(CStr(ControlEJB.EmpresaDeNaviera(q("naviera"))?.@nid)), {"Viaje", "Conocimiento", "Partida", "Mercancía", "Neto", "Descuento", "Interés", "IVA", "Total"},
                    mercancias.Select(Function(m, i) New String() {m.@vid, m.@id_mcia, m.@ptda_mcia, m.@desc_mcia, Valor(cargos(i), "neto"), Valor(cargos(i), "descuento_2"), Valor(cargos(i), "interes_3"), Valor(cargos(i), "iva"), Valor(cargos(i), "total")}))
        End Select
        Return Nothing
    End Function

    ''' <summary>A file stored with ArchivoFirmado (p1 is its number): its data, and its text when it is text.</summary>
    Private Function Visor(ByVal nid As String) As String
        Dim archivo As XElement = TodosLosDocumentos().SelectMany(Function(d) d.Elements("archivo")).FirstOrDefault(Function(a) a.@nid = nid)
        Dim contenido() As Byte = LeerAnexo(If(nid, ""))
        If archivo Is Nothing OrElse contenido Is Nothing Then Return Nothing
        Dim pagina As String = Html("Archivo " & archivo.@nombre, {"Documento", "Descripción", "Fecha", "Bytes", "Sello"},
            {New String() {CStr(archivo.Parent.@codigo), archivo.@descripcion, archivo.@fecha, archivo.@longitud, archivo.@sello}})
        If Not contenido.Contains(CByte(0)) Then
            pagina = pagina.Replace("</body>", "<pre>" & System.Net.WebUtility.HtmlEncode(System.Text.Encoding.UTF8.GetString(contenido)) & "</pre></body>")
        End If
        Return pagina
    End Function

    Private Function Html(ByVal titulo As String, ByVal columnas() As String, ByVal filas As IEnumerable(Of String())) As String
        Dim e = Function(s As String) System.Net.WebUtility.HtmlEncode(If(s, ""))
        Dim sb As New System.Text.StringBuilder()
        sb.Append("<html><head><meta charset=""utf-8""><title>").Append(e(titulo)).Append("</title></head><body><h2>").Append(e(titulo)).Append("</h2><table border=""1""><tr>")
        For Each c As String In columnas
            sb.Append("<th>").Append(e(c)).Append("</th>")
        Next
        sb.Append("</tr>")
        For Each f As String() In filas
            sb.Append("<tr>")
            For Each v As String In f
                sb.Append("<td>").Append(e(v)).Append("</td>")
            Next
            sb.Append("</tr>")
        Next
        Return sb.Append("</table></body></html>").ToString()
    End Function

End Module
