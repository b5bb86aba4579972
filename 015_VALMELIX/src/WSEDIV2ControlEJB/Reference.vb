' Defines the XML message types that XmlSerializer reads and writes as the bodies of SOAP calls.
' Each call has a request class whose properties are its arguments, and several have a Response
' class whose one return property carries the reply. Request classes nest record classes:
' ClsSliberacion holds an array of ClsSliberacionDet, which holds an array of
' ClsSliberacionDocumentos, while ClsFactFiltros and ClsCifrado travel as single objects, and
' ClsCaptCartanoAdeudo comes back inside a response. Every class is a set of private fields behind
' public get/set properties with no logic, and every scalar is a String that nothing here parses
' or validates. Every element is marked IsNullable:=true, and every type sits in the one XML
' namespace named by XmlTypeAttribute.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class versionValidaPorEmpresaResponse
        
        ''' <summary>
        ''' Holds the reply text of versionValidaPorEmpresa. Return is a Visual Basic keyword, so
        ''' the property below is written [return]; the brackets only escape the keyword, and the
        ''' element the serializer writes and expects is literally named return. Renaming the
        ''' property would make the serializer look for a different element, and the reply would
        ''' stay Nothing.
        ''' </summary>
        Private returnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As String
            Get
                ' Returns Nothing in two cases: the reply carried an xsi:nil return element, or it
                ' had no return element at all. It returns an empty string when the element was
                ' present but empty, so callers must test for both before using the text.
                Return Me.returnField
            End Get
            Set
                ' The serializer calls this setter while reading the reply, so it must stay public
                ' and writable; a get-only property would be skipped and the reply would always
                ' read as Nothing.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class versionValidaPorEmpresa
        
        ''' <summary>
        ''' First argument of versionValidaPorEmpresa. The digit in String_1 and String_2 follows
        ''' the argument's position, and the property names become the element names the service
        ''' matches on. Renaming a property changes the XML sent; renaming only the private field
        ''' does not.
        ''' </summary>
        Private string_1Field As String
        
        ''' <summary>
        ''' Second argument, held apart so the two strings can be set in any order before
        ''' serialization. Both start as Nothing, and because IsNullable is true an unset one is
        ''' sent as an element with xsi:nil rather than left out.
        ''' </summary>
        Private string_2Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                ' Returns exactly what was stored; no trimming or defaulting happens on the way
                ' out.
                Return Me.string_1Field
            End Get
            Set
                ' No checks run here: leading or trailing spaces are sent as stored. Characters
                ' such as < or & are escaped by the serializer when it writes the XML, not by this
                ' property.
                Me.string_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_2() As String
            Get
                ' Same pattern as String_1: a plain read of the backing field.
                Return Me.string_2Field
            End Get
            Set
                ' Under Option Strict Off at the top of the file, assigning a non-String value
                ' compiles and is converted implicitly. For example, an Integer 42 is stored and
                ' sent as the text 42.
                Me.string_2Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class versionObtenerCambiosResponse
        
        ''' <summary>
        ''' Reply of versionObtenerCambios, shaped like the other String responses. An empty reply
        ''' and a nil reply arrive as "" and Nothing respectively, and this class does not merge the
        ''' two.
        ''' </summary>
        Private returnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As String
            Get
                ' Callers read the reply through this getter after the serializer has filled the
                ' object from the response body.
                Return Me.returnField
            End Get
            Set
                ' Public setter needed by the serializer during deserialization; removing it would
                ' leave the reply always Nothing.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class versionObtenerCambios
        
        ''' <summary>
        ''' The one argument of versionObtenerCambios, sent under the element String_1. Leaving it
        ''' Nothing sends an xsi:nil element, which is different on the wire from sending an empty
        ''' string.
        ''' </summary>
        Private string_1Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                ' Plain read of the stored argument.
                Return Me.string_1Field
            End Get
            Set
                ' Stores the value unchanged; any format the service expects must be produced by
                ' the caller before this assignment.
                Me.string_1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class sLiberacionDocumentoResponse
        
        ''' <summary>
        ''' Reply of sLiberacionDocumento, again a single String under the element named return.
        ''' </summary>
        Private returnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As String
            Get
                ' Nothing here means nil or absent in the reply, and "" means an empty element, as
                ' with the other responses.
                Return Me.returnField
            End Get
            Set
                ' Written by the serializer when the response is read.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class sLiberacionDocumento
        
        ''' <summary>
        ''' First of four arguments of sLiberacionDocumento: a whole ClsSliberacion tree. The
        ''' serializer walks it recursively, writing each ClsSliberacionDet and each of their
        ''' ClsSliberacionDocumentos as nested elements. A request therefore grows with the total
        ''' count of entries at every level.
        ''' </summary>
        Private clsSliberacion_1Field As ClsSliberacion
        
        ''' <summary>
        ''' Second argument, a plain String sent under the element String_2; its position in the
        ''' call is encoded only in that suffix.
        ''' </summary>
        Private string_2Field As String
        
        ''' <summary>
        ''' Third argument. This class holds the reference exactly as assigned, and the object is
        ''' serialized in place under the element ClsValidaUsuario_3.
        ''' </summary>
        Private clsValidaUsuario_3Field As ClsValidaUsuario
        
        ''' <summary>
        ''' Fourth argument, a ClsCifrado wrapping a single String. If left Nothing it is sent as a
        ''' nil element, not as a ClsCifrado with an empty PCifrado.
        ''' </summary>
        Private clsCifrado_4Field As ClsCifrado
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsSliberacion_1() As ClsSliberacion
            Get
                ' Returns the same ClsSliberacion instance that was assigned, not a copy, so
                ' changes made through it after assignment still reach the serialized request.
                Return Me.clsSliberacion_1Field
            End Get
            Set
                ' Assigning Nothing is allowed and sends ClsSliberacion_1 as a nil element;
                ' nothing here requires the tree to be present.
                Me.clsSliberacion_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_2() As String
            Get
                ' Plain read of the second argument.
                Return Me.string_2Field
            End Get
            Set
                ' Stored without conversion checks; implicit conversions apply under Option Strict
                ' Off.
                Me.string_2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsValidaUsuario_3() As ClsValidaUsuario
            Get
                ' Returns the stored reference unchanged.
                Return Me.clsValidaUsuario_3Field
            End Get
            Set
                ' Holds whatever object is assigned; the serializer writes its public read/write
                ' members when the request is built.
                Me.clsValidaUsuario_3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsCifrado_4() As ClsCifrado
            Get
                ' Returns the stored ClsCifrado reference unchanged.
                Return Me.clsCifrado_4Field
            End Get
            Set
                ' Stores the reference; the text inside travels in its PCifrado element.
                Me.clsCifrado_4Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsSliberacion
        
        ''' <summary>
        ''' Header record for sLiberacionDocumento: six String values plus a child array. Each
        ''' public property name becomes a child element name, and XML names are case-sensitive, so
        ''' niddocumento and nidDocumento would be different elements.
        ''' </summary>
        Private agenteaduanalField As String
        
        ''' <summary>
        ''' Sent as text; any numeric meaning it may have is not checked here, so a value like 12a
        ''' passes through to the service as is.
        ''' </summary>
        Private niddocumentoField As String
        
        ''' <summary>
        ''' A String, not a Date, so the caller decides the textual format. Nothing converts it, and
        ''' the service receives exactly the characters stored.
        ''' </summary>
        Private fechamovimientoField As String
        
        ''' <summary>
        ''' Plain String member, sent unchanged under the patente element.
        ''' </summary>
        Private patenteField As String
        
        ''' <summary>
        ''' Another identifier-like value kept as text; nid also appears in ClsSliberacionDet and
        ''' ClsSliberacionDocumentos. Because each sits inside its own parent element, the three do
        ''' not collide in the XML.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' Plain String member, sent unchanged under the noempleado element.
        ''' </summary>
        Private noempleadoField As String
        
        ''' <summary>
        ''' Child array of ClsSliberacionDet. Since the XmlElementAttribute names it sliberacionDet
        ''' and gives no array wrapper, each array item is written as its own sliberacionDet element
        ''' directly inside this record. For example, three items produce three sibling
        ''' sliberacionDet elements.
        ''' </summary>
        Private sliberacionDetField() As ClsSliberacionDet
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property agenteaduanal() As String
            Get
                ' Plain reads like this one return the stored text, Nothing if never set.
                Return Me.agenteaduanalField
            End Get
            Set
                Me.agenteaduanalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                ' No format or length is enforced on assignment.
                Me.niddocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechamovimiento() As String
            Get
                Return Me.fechamovimientoField
            End Get
            Set
                ' The caller must format the value before assigning it here; an Integer or Date
                ' assigned under Option Strict Off is converted with the current culture's rules.
                Me.fechamovimientoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                ' Stored as given; it is not linked to the nid values of the child records in any
                ' way here.
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property noempleado() As String
            Get
                Return Me.noempleadoField
            End Get
            Set
                ' Plain store of the text value.
                Me.noempleadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("sliberacionDet", IsNullable:=true)>  _
        Public Property sliberacionDet() As ClsSliberacionDet()
            Get
                ' Returns the stored array itself, so editing an item through this getter edits
                ' the data that will be serialized.
                Return Me.sliberacionDetField
            End Get
            Set
                ' Replaces the whole array reference. An item that is Nothing inside the array is
                ' written as a sliberacionDet element with xsi:nil, because IsNullable is true on
                ' the attribute.
                Me.sliberacionDetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsSliberacionDet
        
        ''' <summary>
        ''' One detail record of ClsSliberacion: seventeen String values and one nested document
        ''' array. Every scalar is a String, so numeric-looking members carry no range or unit
        ''' checks, and comparing them as text gives text order, not numeric order.
        ''' </summary>
        Private nidField As String
        
        Private areaalmacenField As String
        
        Private facturacionmuellajeField As String
        
        Private descripcionField As String
        
        ''' <summary>
        ''' Nested array of ClsSliberacionDocumentos, flattened the same way as sliberacionDet one
        ''' level up. Each item becomes a sliberacionDoc element inside this record, with no
        ''' wrapping list element.
        ''' </summary>
        Private sliberacionDocField() As ClsSliberacionDocumentos
        
        Private almacenField As String
        
        ''' <summary>
        ''' Text that may relate a detail to its parent record, but nothing here ties it to the
        ''' parent's nid or checks that the two match.
        ''' </summary>
        Private nidliberacionField As String
        
        Private existenciapesoField As String
        
        Private embalajeField As String
        
        Private idbuqueField As String
        
        ''' <summary>
        ''' Kept as text; under Option Strict Off, assigning an Integer such as 10 stores "10",
        ''' while assigning a Double 1.5 converts with the current culture and may store "1,5".
        ''' </summary>
        Private cantidadField As String
        
        Private existenciaField As String
        
        Private puertoField As String
        
        ''' <summary>
        ''' Same text-only rule as cantidad: the decimal separator in the stored string is whatever
        ''' the caller produced.
        ''' </summary>
        Private pesoField As String
        
        Private facturacionalmacenajeField As String
        
        Private traficoField As String
        
        Private marcaField As String
        
        Private idmciaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                ' Plain read; the detail's nid is independent of the header's nid.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property areaalmacen() As String
            Get
                Return Me.areaalmacenField
            End Get
            Set
                Me.areaalmacenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property facturacionmuellaje() As String
            Get
                Return Me.facturacionmuellajeField
            End Get
            Set
                Me.facturacionmuellajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("sliberacionDoc", IsNullable:=true)>  _
        Public Property sliberacionDoc() As ClsSliberacionDocumentos()
            Get
                ' Returns the stored ClsSliberacionDocumentos array by reference; an empty array
                ' and Nothing are both possible values here.
                Return Me.sliberacionDocField
            End Get
            Set
                ' Replaces the nested array wholesale; items are written in array order, so
                ' reordering the array reorders the sliberacionDoc elements.
                Me.sliberacionDocField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property almacen() As String
            Get
                Return Me.almacenField
            End Get
            Set
                Me.almacenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidliberacion() As String
            Get
                Return Me.nidliberacionField
            End Get
            Set
                Me.nidliberacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property existenciapeso() As String
            Get
                ' Text value read back exactly as stored or deserialized.
                Return Me.existenciapesoField
            End Get
            Set
                Me.existenciapesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalaje() As String
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idbuque() As String
            Get
                Return Me.idbuqueField
            End Get
            Set
                Me.idbuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                ' Stored as text with no validation of sign, range or digits.
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property existencia() As String
            Get
                Return Me.existenciaField
            End Get
            Set
                Me.existenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puerto() As String
            Get
                Return Me.puertoField
            End Get
            Set
                Me.puertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As String
            Get
                Return Me.pesoField
            End Get
            Set
                ' Stored as text; the same culture caveat as cantidad applies when a number is
                ' assigned.
                Me.pesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property facturacionalmacenaje() As String
            Get
                Return Me.facturacionalmacenajeField
            End Get
            Set
                Me.facturacionalmacenajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idmcia() As String
            Get
                Return Me.idmciaField
            End Get
            Set
                ' Last scalar of the detail record; like the others it serializes under its
                ' property name, idmcia.
                Me.idmciaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsSliberacionDocumentos
        
        ''' <summary>
        ''' Innermost record of the liberation tree: six String values and no children. It is
        ''' reached only through ClsSliberacionDet.sliberacionDoc in the shown types.
        ''' </summary>
        Private nidpartidaField As String
        
        Private nidarchivoField As String
        
        Private nidField As String
        
        ''' <summary>
        ''' File name kept as plain text; characters that are special in XML are escaped by the
        ''' serializer, so the name arrives intact.
        ''' </summary>
        Private nombrearchivoField As String
        
        Private nidtipoField As String
        
        ''' <summary>
        ''' Sent as text under identificador; no uniqueness across the array is enforced here.
        ''' </summary>
        Private identificadorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpartida() As String
            Get
                ' Plain read of the stored value.
                Return Me.nidpartidaField
            End Get
            Set
                Me.nidpartidaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidarchivo() As String
            Get
                Return Me.nidarchivoField
            End Get
            Set
                Me.nidarchivoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrearchivo() As String
            Get
                Return Me.nombrearchivoField
            End Get
            Set
                ' Stores the name unchanged; no path or extension handling happens here.
                Me.nombrearchivoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipo() As String
            Get
                Return Me.nidtipoField
            End Get
            Set
                Me.nidtipoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property identificador() As String
            Get
                Return Me.identificadorField
            End Get
            Set
                ' Plain store; duplicate values across several ClsSliberacionDocumentos are
                ' accepted.
                Me.identificadorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsCifrado
        
        ''' <summary>
        ''' The only member of ClsCifrado. The field starts with a lowercase p, but the element name
        ''' comes from the property, PCifrado with a capital P, and that is the name the service
        ''' matches on.
        ''' </summary>
        Private pCifradoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PCifrado() As String
            Get
                ' Returns the stored text exactly; nothing here transforms it.
                Return Me.pCifradoField
            End Get
            Set
                ' Stored unchanged. Leaving it Nothing sends a PCifrado element with xsi:nil
                ' inside the ClsCifrado element.
                Me.pCifradoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsMercanciaFacturada
        
        ''' <summary>
        ''' Flat record of thirty-one String members. Property names mix lowercase starts and
        ''' capital starts (FLimiteAlmacenaje, HZarpe, FZarpe, HEntrega, FEntrega), and those exact
        ''' spellings are the element names, so changing their case changes the XML.
        ''' </summary>
        Private pesosSField As String
        
        Private cantidadEField As String
        
        Private clienteFacturarField As String
        
        Private almacenField As String
        
        Private navieraField As String
        
        Private cantidadSField As String
        
        Private embalajeField As String
        
        Private tipoManiobraField As String
        
        Private rfcClienteField As String
        
        Private cantidadField As String
        
        ''' <summary>
        ''' Date-like value kept as text, so its format is fixed by whoever fills it, not by this
        ''' class.
        ''' </summary>
        Private fLimiteAlmacenajeField As String
        
        ''' <summary>
        ''' Spelled idMcia here but idmcia in ClsSliberacionDet and ClsFactImpoExpo. Because XML
        ''' names are case-sensitive, these are different elements and cannot be mapped between
        ''' classes by name alone.
        ''' </summary>
        Private idMciaField As String
        
        Private puertoField As String
        
        Private pesoFacturadoField As String
        
        Private area_almField As String
        
        Private desEmbalajeField As String
        
        Private facmuellajeField As String
        
        Private pesoEField As String
        
        Private nombreBuqueField As String
        
        Private patenteField As String
        
        Private facalmacenajeField As String
        
        ''' <summary>
        ''' Sent under HZarpe, capitalised; a serializer on the other side expecting hZarpe would
        ''' not match it.
        ''' </summary>
        Private hZarpeField As String
        
        Private buqueField As String
        
        Private hEntregaField As String
        
        Private agAduanalField As String
        
        Private pesoField As String
        
        Private fEntregaField As String
        
        Private vidExportacionField As String
        
        Private vidField As String
        
        Private fZarpeField As String
        
        Private marcaField As String
        
        Private cantidadFacturadaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pesosS() As String
            Get
                ' Plain read of the stored text.
                Return Me.pesosSField
            End Get
            Set
                Me.pesosSField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadE() As String
            Get
                Return Me.cantidadEField
            End Get
            Set
                ' No numeric check; "abc" is as acceptable here as "12".
                Me.cantidadEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property clienteFacturar() As String
            Get
                Return Me.clienteFacturarField
            End Get
            Set
                Me.clienteFacturarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property almacen() As String
            Get
                Return Me.almacenField
            End Get
            Set
                Me.almacenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadS() As String
            Get
                Return Me.cantidadSField
            End Get
            Set
                Me.cantidadSField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalaje() As String
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfcCliente() As String
            Get
                Return Me.rfcClienteField
            End Get
            Set
                Me.rfcClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FLimiteAlmacenaje() As String
            Get
                ' The getter is named FLimiteAlmacenaje while the field is fLimiteAlmacenaje; only
                ' the getter's spelling matters for XML, and the field's spelling matters for
                ' Serializable runtime formatters.
                Return Me.fLimiteAlmacenajeField
            End Get
            Set
                Me.fLimiteAlmacenajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idMcia() As String
            Get
                Return Me.idMciaField
            End Get
            Set
                Me.idMciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puerto() As String
            Get
                Return Me.puertoField
            End Get
            Set
                Me.puertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pesoFacturado() As String
            Get
                Return Me.pesoFacturadoField
            End Get
            Set
                Me.pesoFacturadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property area_alm() As String
            Get
                Return Me.area_almField
            End Get
            Set
                Me.area_almField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desEmbalaje() As String
            Get
                Return Me.desEmbalajeField
            End Get
            Set
                Me.desEmbalajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property facmuellaje() As String
            Get
                Return Me.facmuellajeField
            End Get
            Set
                Me.facmuellajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pesoE() As String
            Get
                Return Me.pesoEField
            End Get
            Set
                Me.pesoEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreBuque() As String
            Get
                Return Me.nombreBuqueField
            End Get
            Set
                Me.nombreBuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property facalmacenaje() As String
            Get
                Return Me.facalmacenajeField
            End Get
            Set
                Me.facalmacenajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HZarpe() As String
            Get
                ' Returns whatever text was read from the HZarpe element.
                Return Me.hZarpeField
            End Get
            Set
                Me.hZarpeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HEntrega() As String
            Get
                Return Me.hEntregaField
            End Get
            Set
                Me.hEntregaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property agAduanal() As String
            Get
                Return Me.agAduanalField
            End Get
            Set
                Me.agAduanalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As String
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FEntrega() As String
            Get
                ' Plain read; stored and returned as text.
                Return Me.fEntregaField
            End Get
            Set
                Me.fEntregaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vidExportacion() As String
            Get
                Return Me.vidExportacionField
            End Get
            Set
                Me.vidExportacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FZarpe() As String
            Get
                Return Me.fZarpeField
            End Get
            Set
                ' Assigning a Date under Option Strict Off converts it with the current culture,
                ' so the same date can produce different text on differently configured machines.
                Me.fZarpeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadFacturada() As String
            Get
                Return Me.cantidadFacturadaField
            End Get
            Set
                ' Last member of the record; like every other member it is a String with no
                ' invariant linking it to cantidad or peso.
                Me.cantidadFacturadaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class obtieneMercanciaFacturada
        
        ''' <summary>
        ''' First argument of obtieneMercanciaFacturada: the filter object. Its element is
        ''' ClsFactFiltros_1, and the suffix records the filter's position in this call.
        ''' </summary>
        Private clsFactFiltros_1Field As ClsFactFiltros
        
        ''' <summary>
        ''' Second argument. Note the order differs from obtieneFacturasImpoExpo, where the user
        ''' object is _1 and the filters _2; copying code between the two calls must swap the
        ''' property names accordingly.
        ''' </summary>
        Private clsValidaUsuario_2Field As ClsValidaUsuario
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsFactFiltros_1() As ClsFactFiltros
            Get
                ' Returns the filter reference as assigned; edits through it after assignment
                ' change what gets sent.
                Return Me.clsFactFiltros_1Field
            End Get
            Set
                ' Nothing is accepted and sent as a nil element; nothing here requires any filter
                ' member to be set.
                Me.clsFactFiltros_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsValidaUsuario_2() As ClsValidaUsuario
            Get
                ' Returns the stored reference unchanged.
                Return Me.clsValidaUsuario_2Field
            End Get
            Set
                ' Stores the reference as given; it is serialized in place when the request is
                ' written.
                Me.clsValidaUsuario_2Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsFactFiltros
        
        ''' <summary>
        ''' Search filters shared by two request classes. The _ini and _fin members come in pairs,
        ''' but nothing here checks that both are set or that the start comes before the end. Each
        ''' is plain text in whatever format the caller chooses.
        ''' </summary>
        Private f_entrega_iniField As String
        
        Private ag_aduanalField As String
        
        Private tipo_maniobraField As String
        
        Private id_mciaField As String
        
        ''' <summary>
        ''' Start of the second _ini/_fin pair; it is independent of the entrega pair.
        ''' </summary>
        Private f_zarpe_iniField As String
        
        Private vidField As String
        
        Private f_entrega_finField As String
        
        Private navieraField As String
        
        ''' <summary>
        ''' Closes the zarpe pair opened by f_zarpe_ini; an unset end is sent as a nil element, not
        ''' omitted.
        ''' </summary>
        Private f_zarpe_finField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_entrega_ini() As String
            Get
                ' Plain read; returns Nothing if the filter was never set.
                Return Me.f_entrega_iniField
            End Get
            Set
                ' No date parsing on assignment; a malformed value is sent as is.
                Me.f_entrega_iniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ag_aduanal() As String
            Get
                Return Me.ag_aduanalField
            End Get
            Set
                ' Stored as given; the underscore spelling ag_aduanal is the element name, unlike
                ' agAduanal in ClsMercanciaFacturada.
                Me.ag_aduanalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_maniobra() As String
            Get
                Return Me.tipo_maniobraField
            End Get
            Set
                Me.tipo_maniobraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id_mcia() As String
            Get
                Return Me.id_mciaField
            End Get
            Set
                ' Element name id_mcia, a third spelling beside idmcia and idMcia in the other
                ' records.
                Me.id_mciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_zarpe_ini() As String
            Get
                Return Me.f_zarpe_iniField
            End Get
            Set
                Me.f_zarpe_iniField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_entrega_fin() As String
            Get
                Return Me.f_entrega_finField
            End Get
            Set
                ' Stored as text; it is not compared with f_entrega_ini anywhere here.
                Me.f_entrega_finField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_zarpe_fin() As String
            Get
                Return Me.f_zarpe_finField
            End Get
            Set
                ' Plain store of the last filter value.
                Me.f_zarpe_finField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsFactImpoExpo
        
        ''' <summary>
        ''' Flat record of eleven String values. As everywhere in this file, the property names are
        ''' the element names and no member is computed from another.
        ''' </summary>
        Private tipomaniobraField As String
        
        Private sucursalField As String
        
        Private puertoField As String
        
        Private nombreconceptoField As String
        
        Private folioField As String
        
        Private empresaField As String
        
        Private ptdamciaField As String
        
        ''' <summary>
        ''' Kept as a String, so no arithmetic is possible without parsing first. Under Option
        ''' Strict Off, assigning a Decimal 10.5 converts with the current culture and can store
        ''' "10,5".
        ''' </summary>
        Private importeField As String
        
        Private vidField As String
        
        Private facturaField As String
        
        Private idmciaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipomaniobra() As String
            Get
                ' Plain read of the stored text.
                Return Me.tipomaniobraField
            End Get
            Set
                Me.tipomaniobraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sucursal() As String
            Get
                Return Me.sucursalField
            End Get
            Set
                Me.sucursalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puerto() As String
            Get
                Return Me.puertoField
            End Get
            Set
                Me.puertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreconcepto() As String
            Get
                Return Me.nombreconceptoField
            End Get
            Set
                Me.nombreconceptoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio() As String
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresa() As String
            Get
                Return Me.empresaField
            End Get
            Set
                Me.empresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptdamcia() As String
            Get
                Return Me.ptdamciaField
            End Get
            Set
                Me.ptdamciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property importe() As String
            Get
                ' Returns the stored text; callers that sum importe values must parse them and
                ' handle Nothing and "".
                Return Me.importeField
            End Get
            Set
                ' No range or format check on assignment.
                Me.importeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property factura() As String
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idmcia() As String
            Get
                Return Me.idmciaField
            End Get
            Set
                ' Plain store; element name idmcia, matching ClsSliberacionDet but not
                ' ClsMercanciaFacturada.
                Me.idmciaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class obtieneFacturasImpoExpo
        
        ''' <summary>
        ''' First argument of obtieneFacturasImpoExpo: the user object under element
        ''' ClsValidaUsuario_1, the reverse of the order used by obtieneMercanciaFacturada.
        ''' </summary>
        Private clsValidaUsuario_1Field As ClsValidaUsuario
        
        ''' <summary>
        ''' Second argument: the same ClsFactFiltros type as in obtieneMercanciaFacturada, sent here
        ''' as ClsFactFiltros_2.
        ''' </summary>
        Private clsFactFiltros_2Field As ClsFactFiltros
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsValidaUsuario_1() As ClsValidaUsuario
            Get
                ' Returns the stored reference as assigned.
                Return Me.clsValidaUsuario_1Field
            End Get
            Set
                Me.clsValidaUsuario_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsFactFiltros_2() As ClsFactFiltros
            Get
                ' Returns the filter reference; a single ClsFactFiltros instance can be assigned
                ' to both request classes, since each only holds the reference.
                Return Me.clsFactFiltros_2Field
            End Get
            Set
                Me.clsFactFiltros_2Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class consultaDocumentoCartaNoAdeudoResponse
        
        ''' <summary>
        ''' Unlike the other responses, this reply is an object, not a String. It is still under an
        ''' element named return, and a nil or missing return element leaves it Nothing.
        ''' </summary>
        Private returnField As ClsCaptCartanoAdeudo
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsCaptCartanoAdeudo
            Get
                ' Callers must test for Nothing before reading members, since a nil reply yields
                ' no ClsCaptCartanoAdeudo instance.
                Return Me.returnField
            End Get
            Set
                ' The serializer creates the ClsCaptCartanoAdeudo and assigns it here while
                ' reading the response.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ediejbcontrol/")>  _
    Partial Public Class ClsCaptCartanoAdeudo
        
        ''' <summary>
        ''' Reply record of ten String values. Members the reply leaves out stay Nothing, and
        ''' members sent as xsi:nil also read as Nothing, so the two cases cannot be told apart
        ''' after deserialization.
        ''' </summary>
        Private nidviajeField As String
        
        Private niddocumentoField As String
        
        Private notaField As String
        
        Private nidField As String
        
        ''' <summary>
        ''' Kept as text; eta and etf are not parsed, so any date format the reply uses passes
        ''' through unchanged.
        ''' </summary>
        Private etaField As String
        
        Private nidbuqueField As String
        
        Private muelleField As String
        
        Private etfField As String
        
        Private navieraField As String
        
        Private nombrebuqueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                ' Plain read of the value taken from the nidviaje element.
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nota() As String
            Get
                Return Me.notaField
            End Get
            Set
                Me.notaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eta() As String
            Get
                ' Returns the raw text of eta; converting it to a date is left to the caller.
                Return Me.etaField
            End Get
            Set
                Me.etaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuque() As String
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As String
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etf() As String
            Get
                ' Returns the raw text of etf, with the same handling as eta.
                Return Me.etfField
            End Get
            Set
                Me.etfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrebuque() As String
            Get
                Return Me.nombrebuqueField
            End Get
            Set
                ' Last member of the reply record; stored exactly as read from the nombrebuque
                ' element.
                Me.nombrebuqueField = value
            End Set
        End Property
    End Class
End Namespace
