' Stand-in for the port's business server: its data. The data folder holds datos.xml (companies, users,
' catalogs, vessel calls, goods, tariff, reports ...; a copy of the shipped seed.xml on first start),
' documentos\<nid>.xml (one per document: header, state, flow, the stored body, incidents, attached files),
' anexos\<nid>.bin (files sent with ArchivoFirmado) and files\ (served under /files/ for the updaters).
Public Module Datos

    Private carpeta As String
    Private db As XDocument
    Private ReadOnly documentos As New SortedDictionary(Of Long, XElement)
    Private ReadOnly cambiados As New HashSet(Of Long)

    Public Sub Abrir(ByVal pCarpeta As String)
        carpeta = pCarpeta
        For Each sub_ As String In {"", "documentos", "anexos", "files"}
            Directory.CreateDirectory(Path.Combine(carpeta, sub_))
        Next
        Dim archivo As String = Path.Combine(carpeta, "datos.xml")
        If Not File.Exists(archivo) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml"), archivo)
        db = XDocument.Load(archivo)
        For Each f As String In Directory.GetFiles(Path.Combine(carpeta, "documentos"), "*.xml")
            Dim d As XElement = XElement.Load(f)
            documentos(CLng(d.@nid)) = d
        Next
    End Sub

    ''' <summary>Writes datos.xml and every document changed since the last write.</summary>
    Public Sub Guardar()
        db.Save(Path.Combine(carpeta, "datos.xml"))
        For Each nid As Long In cambiados
            documentos(nid).Save(Path.Combine(carpeta, "documentos", nid & ".xml"))
        Next
        cambiados.Clear()
    End Sub

    ''' <summary>The records of one section of datos.xml (empresas, usuarios, buques ...).</summary>
    Public Function Tabla(ByVal nombre As String) As IEnumerable(Of XElement)
        Return Seccion(nombre).Elements()
    End Function

    Public Function Seccion(ByVal nombre As String) As XElement
        Dim s As XElement = db.Root.Element(nombre)
        If s Is Nothing Then
            s = New XElement(nombre)
            db.Root.Add(s)
        End If
        Return s
    End Function

    ''' <summary>The first record of a section whose attribute equals the value (as text), or Nothing.</summary>
    Public Function Buscar(ByVal tabla_ As String, ByVal atributo As String, ByVal valor As String) As XElement
        Return Tabla(tabla_).FirstOrDefault(Function(r) CStr(r.Attribute(atributo)) = valor)
    End Function

    ''' <summary>Next number of a counter kept in the contadores record.</summary>
    Public Function Siguiente(ByVal contador As String) As Long
        Dim c As XElement = Seccion("contadores")
        Dim n As Long = CLng(If(CStr(c.Attribute(contador)), "0")) + 1
        c.SetAttributeValue(contador, n)
        Return n
    End Function

    Public Function RutaArchivoPublico(ByVal nombre As String) As String
        Return Path.Combine(carpeta, "files", Path.GetFileName(nombre))
    End Function

    ''' <summary>Value of an object's field: a child element with that local name (xsi:nil gives Nothing) or an attribute.</summary>
    Public Function Valor(ByVal objeto As XElement, ByVal nombre As String) As String
        If objeto Is Nothing Then Return Nothing
        Dim e As XElement = objeto.Elements().FirstOrDefault(Function(h) h.Name.LocalName = nombre)
        If e IsNot Nothing Then Return If(CStr(e.Attribute(Servidor.Xsi + "nil")) = "true", Nothing, e.Value)
        Return CStr(objeto.Attribute(nombre))
    End Function

    ''' <summary>Sets a field of a stored body: its element's text (dropping xsi:nil), or a new element in the body's namespace.</summary>
    Public Sub Poner(ByVal objeto As XElement, ByVal nombre As String, ByVal v As Object)
        Dim e As XElement = objeto.Elements().FirstOrDefault(Function(h) h.Name.LocalName = nombre)
        If e Is Nothing Then
            Dim ns As XNamespace = If(objeto.Elements().FirstOrDefault()?.Name.Namespace, XNamespace.None)
            objeto.Add(New XElement(ns + nombre, Servidor.Texto(v)))
        Else
            e.Attribute(Servidor.Xsi + "nil")?.Remove()
            e.Value = Servidor.Texto(v)
        End If
    End Sub

    ' ---- documents ----

    Public Function Documento(ByVal nid As String) As XElement
        Dim n As Long
        If nid Is Nothing OrElse Not Long.TryParse(nid.Trim(), n) OrElse Not documentos.ContainsKey(n) Then Return Nothing
        Return documentos(n)
    End Function

    Public Function TodosLosDocumentos() As IEnumerable(Of XElement)
        Return documentos.Values
    End Function

    Public Sub Agregar(ByVal d As XElement)
        documentos(CLng(d.@nid)) = d
        Cambiado(d)
    End Sub

    Public Sub Cambiado(ByVal d As XElement)
        cambiados.Add(CLng(d.@nid))
    End Sub

    ' ---- files sent with ArchivoFirmado ----

    Public Function GuardarAnexo(ByVal contenido() As Byte) As Long
        Dim nid As Long = Siguiente("archivo")
        File.WriteAllBytes(Path.Combine(carpeta, "anexos", nid & ".bin"), contenido)
        Return nid
    End Function

    Public Function LeerAnexo(ByVal nid As String) As Byte()
        Dim ruta As String = Path.Combine(carpeta, "anexos", Path.GetFileName(nid & ".bin"))
        Return If(File.Exists(ruta), File.ReadAllBytes(ruta), Nothing)
    End Function

    ' ---- look-ups shared by the services ----

    Public Function Empresa(ByVal nid As String) As XElement
        Return Buscar("empresas", "nid", nid)
    End Function

    Public Function NombreEmpresa(ByVal nid As String) As String
        Return If(CStr(Empresa(nid)?.@nombre), "")
    End Function

    Public Function Usuario(ByVal nid As String) As XElement
        Return Buscar("usuarios", "nid", nid)
    End Function

    Public Function NombreUsuario(ByVal nid As String) As String
        Dim u As XElement = Usuario(nid)
        Return If(u Is Nothing, "", (u.@nombre & " " & u.@paterno).Trim())
    End Function

    ''' <summary>Companies holding a role (EmpresaRoles nidrol).</summary>
    Public Function EmpresasConRol(ByVal rol As String) As IEnumerable(Of XElement)
        Return Tabla("empresas").Where(Function(e) Lista(e.@roles).Contains(rol))
    End Function

    ''' <summary>The words of a space-separated attribute (roles, permisos ...).</summary>
    Public Function Lista(ByVal texto As String) As String()
        Return If(texto, "").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>Date of a "yyyy-MM-dd HH:mm:ss" or "dd/MM/yyyy [HH:mm]" text (the two forms the client sends), or Nothing.</summary>
    Public Function Fecha(ByVal texto As String) As Date?
        Dim d As Date
        If String.IsNullOrEmpty(texto) Then Return Nothing
        If Date.TryParseExact(texto.Trim(), {"dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy HH:mm", "d/M/yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        If Date.TryParse(texto, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        Return Nothing
    End Function

End Module
