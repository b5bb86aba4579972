' Stand-in for the port's business server (not the real one, which is not to be had): one HttpListener on
' 127.0.0.1 answers the six SOAP services the program calls, serves the updater downloads under /files/ and
' the web pages the program's browser opens under /paginas/. This file holds the start, the SOAP envelope
' (document/literal wrapped, SOAPAction "", result elements named "return") and the helpers every service uses.
Public Module Servidor

    Public ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private ReadOnly NsSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ' Service path -> (request and response namespace, the service's operations).
    Private ReadOnly Servicios As New Dictionary(Of String, Tuple(Of XNamespace, Func(Of Peticion, Object)))(StringComparer.OrdinalIgnoreCase) From {
        {"EdiControl", Tuple.Create(Of XNamespace, Func(Of Peticion, Object))("http://wslogica/", AddressOf EdiControl.Atender)},
        {"ControlEJB", Tuple.Create(Of XNamespace, Func(Of Peticion, Object))("http://ediejbcontrol/", AddressOf ControlEJB.Atender)},
        {"EdiCatalogos", Tuple.Create(Of XNamespace, Func(Of Peticion, Object))("http://wsprocesos/", AddressOf EdiCatalogos.Atender)},
        {"CatalogosEJB", Tuple.Create(Of XNamespace, Func(Of Peticion, Object))("http://ediejbutilerias/", AddressOf CatalogosEJB.Atender)},
        {"OperacionBuques", Tuple.Create(Of XNamespace, Func(Of Peticion, Object))("http://lorvotix.operacionbuques.business/", AddressOf OperacionBuques.Atender)},
        {"Configuracion", Tuple.Create(Of XNamespace, Func(Of Peticion, Object))("http://configuracion/", AddressOf Configuracion.Atender)}}

    ''' <summary>The address the server answers on, e.g. http://127.0.0.1:18080/ (the URLs it hands out use it).</summary>
    Public Property Base As String

    Public Sub Main(ByVal args() As String)
        Dim puerto As Integer = 18080
        Dim ajuste As String = System.Configuration.ConfigurationManager.AppSettings("puerto")
        If Not String.IsNullOrEmpty(ajuste) Then puerto = CInt(ajuste)
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos")
        For i As Integer = 0 To args.Length - 2
            If args(i) = "--port" Then puerto = CInt(args(i + 1))
            If args(i) = "--data" Then carpeta = Path.GetFullPath(args(i + 1))
        Next
        Datos.Abrir(carpeta)
        Base = "http://127.0.0.1:" & puerto & "/"
        Dim oyente As New System.Net.HttpListener()
        oyente.Prefixes.Add(Base)
        oyente.Start()
        Console.WriteLine("listening on " & Base)
        Do
            Dim contexto As System.Net.HttpListenerContext = oyente.GetContext()
            Try
                Atender(contexto)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
            End Try
        Loop
    End Sub

    Private Sub Atender(ByVal contexto As System.Net.HttpListenerContext)
        Dim partes() As String = contexto.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
        Dim respuesta As System.Net.HttpListenerResponse = contexto.Response
        If contexto.Request.HttpMethod = "POST" AndAlso Servicios.ContainsKey(partes(0)) Then
            Dim estado As Integer = 200
            Dim sobre As XDocument = ResponderSoap(Servicios(partes(0)), contexto.Request, estado)
            Enviar(respuesta, estado, "text/xml; charset=utf-8", System.Text.Encoding.UTF8.GetBytes(sobre.Declaration.ToString() & sobre.ToString(SaveOptions.DisableFormatting)))
        ElseIf partes.Length = 2 AndAlso partes(0) = "files" AndAlso File.Exists(Datos.RutaArchivoPublico(partes(1))) Then
            Enviar(respuesta, 200, "application/octet-stream", File.ReadAllBytes(Datos.RutaArchivoPublico(partes(1))))
        ElseIf partes.Length = 2 AndAlso partes(0) = "paginas" Then
            Dim html As String = Paginas.Pagina(partes(1), contexto.Request.QueryString)
            Enviar(respuesta, If(html Is Nothing, 404, 200), "text/html; charset=utf-8", System.Text.Encoding.UTF8.GetBytes(If(html, "<html><body>No existe</body></html>")))
        Else
            Enviar(respuesta, 404, "text/plain", System.Text.Encoding.UTF8.GetBytes("not found"))
        End If
    End Sub

    Private Sub Enviar(ByVal respuesta As System.Net.HttpListenerResponse, ByVal estado As Integer, ByVal tipo As String, ByVal datos() As Byte)
        respuesta.StatusCode = estado
        respuesta.ContentType = tipo
        respuesta.ContentLength64 = datos.Length
        respuesta.OutputStream.Write(datos, 0, datos.Length)
        respuesta.Close()
    End Sub

    ''' <summary>
    ''' Reads the wrapped request (the Body's first element names the operation, its children are the
    ''' parameters) and writes &lt;operationResponse&gt; in the service namespace with the result as "return"
    ''' elements: none for an empty array, one per item for an array, one xsi:nil for Nothing. A failure of the
    ''' operation goes back as a SOAP fault, which the proxy raises as a SoapException.
    ''' </summary>
    Private Function ResponderSoap(ByVal servicio As Tuple(Of XNamespace, Func(Of Peticion, Object)), ByVal solicitud As System.Net.HttpListenerRequest, ByRef estado As Integer) As XDocument
        Dim ns As XNamespace = servicio.Item1
        Dim cuerpo As XElement
        Try
            Using lector As New StreamReader(solicitud.InputStream, System.Text.Encoding.UTF8)
                cuerpo = XDocument.Parse(lector.ReadToEnd()).Root.Elements().First(Function(e) e.Name.LocalName = "Body").Elements().First()
            End Using
            Dim peticion As New Peticion(cuerpo)
            Dim resultado As Object = servicio.Item2(peticion)
            Dim wrapper As New XElement(ns + (cuerpo.Name.LocalName & "Response"), New XAttribute(XNamespace.Xmlns + "ns0", ns.NamespaceName))
            If resultado Is Nothing Then
                wrapper.Add(New XElement(ns + "return", New XAttribute(Xsi + "nil", "true")))
            ElseIf TypeOf resultado Is String Then
                wrapper.Add(New XElement(ns + "return", resultado))
            ElseIf TypeOf resultado Is Boolean Then
                wrapper.Add(New XElement(ns + "return", If(CBool(resultado), "true", "false")))
            ElseIf TypeOf resultado Is Byte() Then
                wrapper.Add(New XElement(ns + "return", Convert.ToBase64String(CType(resultado, Byte()))))
            ElseIf TypeOf resultado Is XElement Then
                wrapper.Add(Retorno(ns, CType(resultado, XElement)))
            Else
                For Each x As XElement In CType(resultado, IEnumerable(Of XElement))
                    wrapper.Add(Retorno(ns, x))
                Next
            End If
            If peticion.Cambio Then Datos.Guardar()
            Return Sobre(wrapper)
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            estado = 500
            Return Sobre(New XElement(NsSoap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message)))
        End Try
    End Function

    Private Function Retorno(ByVal ns As XNamespace, ByVal x As XElement) As XElement
        Return New XElement(ns + "return", x.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration), x.Nodes())
    End Function

    Private Function Sobre(ByVal contenido As XElement) As XDocument
        Return New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
            New XElement(NsSoap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", NsSoap.NamespaceName),
                New XAttribute(XNamespace.Xmlns + "xsi", Xsi.NamespaceName),
                New XElement(NsSoap + "Body", contenido)))
    End Function

    ''' <summary>
    ''' Builds one data object: the element names in campos (in the order the proxy class declares them),
    ''' each in the type's namespace. A name ending in # is a number or date on the client: it is left out when
    ''' empty, where a string goes out as an empty element (callers call ToString on them). A value that is an
    ''' XElement or a list of them is added as it is (nested objects and repeated arrays); a name ending in *
    ''' is such an object, left out when Nothing.
    ''' </summary>
    Public Function Obj(ByVal nombre As XName, ByVal ns As XNamespace, ByVal campos As String, ByVal valor As Func(Of String, Object)) As XElement
        Dim x As New XElement(nombre)
        For Each campo As String In campos.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim numero As Boolean = campo.EndsWith("#")
            Dim objeto As Boolean = campo.EndsWith("*")
            campo = campo.TrimEnd("#"c, "*"c)
            Dim v As Object = valor(campo)
            If objeto AndAlso v Is Nothing Then
                Continue For
            ElseIf TypeOf v Is XElement Then
                x.Add(v)
            ElseIf TypeOf v Is IEnumerable(Of XElement) Then
                x.Add(CType(v, IEnumerable(Of XElement)).ToArray())
            Else
                Dim s As String = Texto(v)
                If Not (numero AndAlso s = "") Then x.Add(New XElement(ns + campo, s))
            End If
        Next
        Return x
    End Function

    ''' <summary>The value of a stored record's attribute or child element, Nothing when it has neither.</summary>
    Public Function De(ByVal registro As XElement) As Func(Of String, Object)
        Return Function(campo As String)
                   If registro Is Nothing Then Return Nothing
                   Dim a As XAttribute = registro.Attribute(campo)
                   If a IsNot Nothing Then Return a.Value
                   Dim e As XElement = registro.Elements().FirstOrDefault(Function(h) h.Name.LocalName = campo)
                   Return If(e Is Nothing, Nothing, e.Value)
               End Function
    End Function

    ''' <summary>Text of a value for the wire: numbers in invariant form, Nothing as "".</summary>
    Public Function Texto(ByVal v As Object) As String
        If v Is Nothing Then Return ""
        If TypeOf v Is Double OrElse TypeOf v Is Decimal Then Return CDec(v).ToString("0.##", CultureInfo.InvariantCulture)
        Return CStr(v)
    End Function

    ''' <summary>A field the client passes through mdlGenerales.DesEncriptado(x, ""): encoded, empty stays empty.</summary>
    Public Function Cif(ByVal v As Object) As String
        Dim s As String = Texto(v)
        Return If(s = "", "", mdlGenerales.Encriptado(s, ""))
    End Function

    ''' <summary>Number from text, 0 when empty or not a number.</summary>
    Public Function Num(ByVal s As Object) As Decimal
        Dim d As Decimal
        If Decimal.TryParse(Texto(s), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
        Return 0D
    End Function

    Public Function Ahora() As String
        Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

End Module

''' <summary>One SOAP call: the operation's element and readers for its parameters.</summary>
Public Class Peticion
    Public ReadOnly Operacion As String
    Private ReadOnly cuerpo As XElement
    ''' <summary>Set by an operation that changed the data, which is then written to the data folder.</summary>
    Public Cambio As Boolean

    Public Sub New(ByVal pCuerpo As XElement)
        cuerpo = pCuerpo
        Operacion = pCuerpo.Name.LocalName
    End Sub

    ''' <summary>The parameter element (String_1, pNidDocumento ...), Nothing when absent or xsi:nil.</summary>
    Public Function E(ByVal nombre As String) As XElement
        Dim x As XElement = cuerpo.Elements().FirstOrDefault(Function(h) h.Name.LocalName = nombre)
        If x Is Nothing OrElse CStr(x.Attribute(Servidor.Xsi + "nil")) = "true" Then Return Nothing
        Return x
    End Function

    ''' <summary>The parameter's text, Nothing when absent or xsi:nil.</summary>
    Public Function P(ByVal nombre As String) As String
        Dim x As XElement = E(nombre)
        Return If(x Is Nothing, Nothing, x.Value)
    End Function

    ''' <summary>Every element of a repeated (array) parameter.</summary>
    Public Function Lista(ByVal nombre As String) As List(Of XElement)
        Return cuerpo.Elements().Where(Function(h) h.Name.LocalName = nombre AndAlso CStr(h.Attribute(Servidor.Xsi + "nil")) <> "true").ToList()
    End Function

    ''' <summary>The text of a field of an object parameter (ValidaUsuario.nidempresa ...).</summary>
    Public Function Campo(ByVal objeto As String, ByVal nombre As String) As String
        Return Datos.Valor(E(objeto), nombre)
    End Function
End Class
