' Holds a set of catalog tables as one strongly typed System.Data.DataSet, with one private field
' and one read-only property per typed table, plus one private relation field. The default
' constructor builds the schema through InitClass inside a BeginInit/EndInit pair. The protected
' constructor restores an instance from SerializationInfo, either from binary data or by
' rebuilding each known table from an embedded XML schema before loading rows. Both constructors
' attach SchemaChanged to the Tables and Relations events only after the schema is in place.
' Option Compare Text makes =, <, > and Like on strings here compare case-insensitively by text
' order.
Option Compare Text

<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726"),  _
 System.ComponentModel.ToolboxItem(True),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("Catalogos"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class Catalogos
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Backing field for the PUERTOS property. The property returns this field unchanged, so a
    ''' table placed in Tables under that name is reachable through PUERTOS only once the field
    ''' refers to it. The same holds for every table field below.
    ''' </summary>
    Private tablePUERTOS As PUERTOSDataTable
    
    Private tableAGENTE_ADUANAL As AGENTE_ADUANALDataTable
    
    Private tablePUERTO_SAM3 As PUERTO_SAM3DataTable
    
    Private tableBUQUES As BUQUESDataTable
    
    Private tableEMBALAJES As EMBALAJESDataTable
    
    Private tableROLESEMPRESA As ROLESEMPRESADataTable
    
    Private tableTIPOS_CONTENEDOR As TIPOS_CONTENEDORDataTable
    
    Private tablePRODUCTOS As PRODUCTOSDataTable
    
    Private tableEMPRESAS As EMPRESASDataTable
    
    Private tableTIPO_DOCUMENTOS As TIPO_DOCUMENTOSDataTable
    
    Private tableESTADOSDOC As ESTADOSDOCDataTable
    
    ''' <summary>
    ''' Kept apart from tableROLESEMPRESA above despite the similar name. The deserialization
    ''' constructor adds EMPRESA_ROL and ROLESEMPRESA as two separate tables matched by exact name.
    ''' </summary>
    Private tableEMPRESA_ROL As EMPRESA_ROLDataTable
    
    Private tableTIPOS_CARGA As TIPOS_CARGADataTable
    
    Private tableTRANSPORTES As TRANSPORTESDataTable
    
    Private tableEMP_TRANSPORTES As EMP_TRANSPORTESDataTable
    
    Private tableEMP_RECINTOS As EMP_RECINTOSDataTable
    
    Private tableREGIMENES As REGIMENESDataTable
    
    Private tableAREAS As AREASDataTable
    
    Private tableBUQUESATRACADOS As BUQUESATRACADOSDataTable
    
    Private tableBUQUESFONDEADOS As BUQUESFONDEADOSDataTable
    
    Private tableBUQUESHISTORICO As BUQUESHISTORICODataTable
    
    Private tableBUQUESOPERACION As BUQUESOPERACIONDataTable
    
    Private tableBUQUESPROGRAMADOS As BUQUESPROGRAMADOSDataTable
    
    Private tableCONDUCTORES As CONDUCTORESDataTable
    
    Private tableMUELLESDISPONIBLES As MUELLESDISPONIBLESDataTable
    
    Private tableEQUIPOS As EQUIPOSDataTable
    
    Private tableMANIOBRISTAS As MANIOBRISTASDataTable
    
    Private tableMARCAS As MARCASDataTable
    
    Private tableMUELLES As MUELLESDataTable
    
    ''' <summary>
    ''' Held as a plain System.Data.DataRelation whose name pairs the IMO and IMODIVISION tables.
    ''' Relations read from a serialized schema reach this DataSet through the Merge call in the
    ''' deserialization constructor, not through this field.
    ''' </summary>
    Private relationIMO_A_IMODIVISION As System.Data.DataRelation
    
    ''' <summary>
    ''' Starts at IncludeSchema, so an instance's serialized form carries its XML schema unless the
    ''' mode is changed. IncludeSchema is also the value the deserialization constructor tests for
    ''' before it wraps each table in its typed class.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty instance with its full schema. BeginInit and EndInit bracket InitClass so
    ''' the DataSet treats everything InitClass adds as one initialization step rather than checking
    ''' each addition on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass and just before EndInit. As a result, the
        ' tables and relations added during construction never raise SchemaChanged; only later
        ' changes to Tables or Relations reach it.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' One delegate instance is registered on both collections, so SchemaChanged sees table
        ' changes and relation changes through the same handler and gets the
        ' CollectionChangeEventArgs of whichever collection fired.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from SerializationInfo. Passing False as the base constructor's third
    ''' argument (constructSchema) stops System.Data.DataSet from building the schema for the XML
    ''' format itself, because this constructor does that work below. For a binary payload the base
    ''' constructor still deserializes the DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary path: the base constructor has already rebuilt tables and rows from info. Only
        ' InitVars(False) and the two handlers run before the early Return, which skips reading
        ' the XmlSchema entry and skips GetSerializationData.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML path: the schema text stored under the "XmlSchema" key is read first. The CType cast
        ' expects that entry to be a String and would throw if the stored value were of another
        ' type.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema: the schema is parsed into a scratch DataSet first. This lets each table
        ' found there be wrapped in its typed class before anything is added to this instance. The
        ' scratch DataSet receives only a schema through ReadXmlSchema, so it holds no rows.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Each table is looked up by exact name and added only when present, so a schema that
            ' lacks a table just leaves it out without error. For example, a schema holding only
            ' BUQUES and PUERTOS adds exactly two typed tables. PUERTOS goes first because these
            ' checks run in code order, whatever order the schema lists them in.
            If (Not (ds.Tables("PUERTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTOSDataTable(ds.Tables("PUERTOS")))
            End If
            If (Not (ds.Tables("AGENTE_ADUANAL")) Is Nothing) Then
                MyBase.Tables.Add(New AGENTE_ADUANALDataTable(ds.Tables("AGENTE_ADUANAL")))
            End If
            If (Not (ds.Tables("PUERTO_SAM3")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTO_SAM3DataTable(ds.Tables("PUERTO_SAM3")))
            End If
            ' BUQUES is checked separately from every longer name that starts with it, such as
            ' BUQUESATRACADOS or BUQUESPROGRAMADOSPORID. The lookup needs an exact table name, so
            ' one never stands in for another.
            If (Not (ds.Tables("BUQUES")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESDataTable(ds.Tables("BUQUES")))
            End If
            If (Not (ds.Tables("EMBALAJES")) Is Nothing) Then
                MyBase.Tables.Add(New EMBALAJESDataTable(ds.Tables("EMBALAJES")))
            End If
            If (Not (ds.Tables("ROLESEMPRESA")) Is Nothing) Then
                MyBase.Tables.Add(New ROLESEMPRESADataTable(ds.Tables("ROLESEMPRESA")))
            End If
            If (Not (ds.Tables("TIPOS_CONTENEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_CONTENEDORDataTable(ds.Tables("TIPOS_CONTENEDOR")))
            End If
            If (Not (ds.Tables("PRODUCTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUCTOSDataTable(ds.Tables("PRODUCTOS")))
            End If
            If (Not (ds.Tables("EMPRESAS")) Is Nothing) Then
                MyBase.Tables.Add(New EMPRESASDataTable(ds.Tables("EMPRESAS")))
            End If
            If (Not (ds.Tables("TIPO_DOCUMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TIPO_DOCUMENTOSDataTable(ds.Tables("TIPO_DOCUMENTOS")))
            End If
            If (Not (ds.Tables("ESTADOSDOC")) Is Nothing) Then
                MyBase.Tables.Add(New ESTADOSDOCDataTable(ds.Tables("ESTADOSDOC")))
            End If
            If (Not (ds.Tables("EMPRESA_ROL")) Is Nothing) Then
                MyBase.Tables.Add(New EMPRESA_ROLDataTable(ds.Tables("EMPRESA_ROL")))
            End If
            If (Not (ds.Tables("TIPOS_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_CARGADataTable(ds.Tables("TIPOS_CARGA")))
            End If
            If (Not (ds.Tables("TRANSPORTES")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSPORTESDataTable(ds.Tables("TRANSPORTES")))
            End If
            If (Not (ds.Tables("EMP_TRANSPORTES")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_TRANSPORTESDataTable(ds.Tables("EMP_TRANSPORTES")))
            End If
            If (Not (ds.Tables("EMP_RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_RECINTOSDataTable(ds.Tables("EMP_RECINTOS")))
            End If
            If (Not (ds.Tables("REGIMENES")) Is Nothing) Then
                MyBase.Tables.Add(New REGIMENESDataTable(ds.Tables("REGIMENES")))
            End If
            If (Not (ds.Tables("AREAS")) Is Nothing) Then
                MyBase.Tables.Add(New AREASDataTable(ds.Tables("AREAS")))
            End If
            If (Not (ds.Tables("BUQUESATRACADOS")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESATRACADOSDataTable(ds.Tables("BUQUESATRACADOS")))
            End If
            If (Not (ds.Tables("BUQUESFONDEADOS")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESFONDEADOSDataTable(ds.Tables("BUQUESFONDEADOS")))
            End If
            If (Not (ds.Tables("BUQUESHISTORICO")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESHISTORICODataTable(ds.Tables("BUQUESHISTORICO")))
            End If
            If (Not (ds.Tables("BUQUESOPERACION")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESOPERACIONDataTable(ds.Tables("BUQUESOPERACION")))
            End If
            If (Not (ds.Tables("BUQUESPROGRAMADOS")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESPROGRAMADOSDataTable(ds.Tables("BUQUESPROGRAMADOS")))
            End If
            If (Not (ds.Tables("CONDUCTORES")) Is Nothing) Then
                MyBase.Tables.Add(New CONDUCTORESDataTable(ds.Tables("CONDUCTORES")))
            End If
            If (Not (ds.Tables("MUELLESDISPONIBLES")) Is Nothing) Then
                MyBase.Tables.Add(New MUELLESDISPONIBLESDataTable(ds.Tables("MUELLESDISPONIBLES")))
            End If
            If (Not (ds.Tables("EQUIPOS")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSDataTable(ds.Tables("EQUIPOS")))
            End If
            If (Not (ds.Tables("MANIOBRISTAS")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASDataTable(ds.Tables("MANIOBRISTAS")))
            End If
            If (Not (ds.Tables("MARCAS")) Is Nothing) Then
                MyBase.Tables.Add(New MARCASDataTable(ds.Tables("MARCAS")))
            End If
            If (Not (ds.Tables("MUELLES")) Is Nothing) Then
                MyBase.Tables.Add(New MUELLESDataTable(ds.Tables("MUELLES")))
            End If
            ' Tables checked from here on use the same pattern. A name present in the scratch
            ' DataSet becomes a typed table in this instance; a name absent from it is skipped
            ' without error.
            If (Not (ds.Tables("NAVIERAS")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERASDataTable(ds.Tables("NAVIERAS")))
            End If
            If (Not (ds.Tables("RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSDataTable(ds.Tables("RECINTOS")))
            End If
            If (Not (ds.Tables("PILOTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PILOTOSDataTable(ds.Tables("PILOTOS")))
            End If
            If (Not (ds.Tables("REMOLCADORES")) Is Nothing) Then
                MyBase.Tables.Add(New REMOLCADORESDataTable(ds.Tables("REMOLCADORES")))
            End If
            If (Not (ds.Tables("ROLESUSUARIO")) Is Nothing) Then
                MyBase.Tables.Add(New ROLESUSUARIODataTable(ds.Tables("ROLESUSUARIO")))
            End If
            If (Not (ds.Tables("EMP_PILOTOS")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_PILOTOSDataTable(ds.Tables("EMP_PILOTOS")))
            End If
            If (Not (ds.Tables("EMP_REMOLCADORES")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_REMOLCADORESDataTable(ds.Tables("EMP_REMOLCADORES")))
            End If
            If (Not (ds.Tables("BUQUESPROGRAMADOSPORID")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESPROGRAMADOSPORIDDataTable(ds.Tables("BUQUESPROGRAMADOSPORID")))
            End If
            If (Not (ds.Tables("EMP_MANIOBRISTAS")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_MANIOBRISTASDataTable(ds.Tables("EMP_MANIOBRISTAS")))
            End If
            If (Not (ds.Tables("PAISES")) Is Nothing) Then
                MyBase.Tables.Add(New PAISESDataTable(ds.Tables("PAISES")))
            End If
            If (Not (ds.Tables("CONFIGURACION_SAMM3")) Is Nothing) Then
                MyBase.Tables.Add(New CONFIGURACION_SAMM3DataTable(ds.Tables("CONFIGURACION_SAMM3")))
            End If
            ' IMO and IMODIVISION are wrapped here as two independent tables. Any relation between
            ' them is carried over from the scratch DataSet by the Merge call below, not by these
            ' checks.
            If (Not (ds.Tables("IMO")) Is Nothing) Then
                MyBase.Tables.Add(New IMODataTable(ds.Tables("IMO")))
            End If
            If (Not (ds.Tables("IMODIVISION")) Is Nothing) Then
                MyBase.Tables.Add(New IMODIVISIONDataTable(ds.Tables("IMODIVISION")))
            End If
            If (Not (ds.Tables("TIPOS_ARTICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_ARTICULOSDataTable(ds.Tables("TIPOS_ARTICULOS")))
            End If
            If (Not (ds.Tables("DEMORAS")) Is Nothing) Then
                MyBase.Tables.Add(New DEMORASDataTable(ds.Tables("DEMORAS")))
            End If
            If (Not (ds.Tables("SUCESOS")) Is Nothing) Then
                MyBase.Tables.Add(New SUCESOSDataTable(ds.Tables("SUCESOS")))
            End If
            If (Not (ds.Tables("MODELOS")) Is Nothing) Then
                MyBase.Tables.Add(New MODELOSDataTable(ds.Tables("MODELOS")))
            End If
            If (Not (ds.Tables("TIPOSMOV")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOSMOVDataTable(ds.Tables("TIPOSMOV")))
            End If
            If (Not (ds.Tables("CONCEPTOSMOV")) Is Nothing) Then
                MyBase.Tables.Add(New CONCEPTOSMOVDataTable(ds.Tables("CONCEPTOSMOV")))
            End If
            If (Not (ds.Tables("TERMINO_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New TERMINO_CARGADataTable(ds.Tables("TERMINO_CARGA")))
            End If
            If (Not (ds.Tables("AREAS_ALM")) Is Nothing) Then
                MyBase.Tables.Add(New AREAS_ALMDataTable(ds.Tables("AREAS_ALM")))
            End If
            If (Not (ds.Tables("TIPOSOLICITUD_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOSOLICITUD_ACCESODataTable(ds.Tables("TIPOSOLICITUD_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOTRAMITE_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOTRAMITE_ACCESODataTable(ds.Tables("TIPOTRAMITE_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOPERSONAL_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOPERSONAL_ACCESODataTable(ds.Tables("TIPOPERSONAL_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOACCESO_PERSONAL")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOACCESO_PERSONALDataTable(ds.Tables("TIPOACCESO_PERSONAL")))
            End If
            If (Not (ds.Tables("TIPOEMPRESA_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOEMPRESA_ACCESODataTable(ds.Tables("TIPOEMPRESA_ACCESO")))
            End If
            If (Not (ds.Tables("AREA_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New AREA_ACCESODataTable(ds.Tables("AREA_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOSOLICITUD_TRAMITE")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOSOLICITUD_TRAMITEDataTable(ds.Tables("TIPOSOLICITUD_TRAMITE")))
            End If
            If (Not (ds.Tables("TIPOARCHIVO_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOARCHIVO_ACCESODataTable(ds.Tables("TIPOARCHIVO_ACCESO")))
            End If
            ' Dataset-level settings are copied from the scratch DataSet before Merge runs. That
            ' way the merged schema and the rows loaded later use the sender's name, namespace,
            ' Locale and CaseSensitive values rather than the defaults of a fresh instance.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as well. If the sender had it set to False, rows loaded
            ' later by GetSerializationData are not checked against the constraints defined in the
            ' schema.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in whatever the typed tables above did not
            ' already supply, such as relations, constraints and any table whose name none of the
            ' checks matched. Passing False for preserveChanges lets the scratch DataSet's values
            ' win; it carries only a schema here.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars is called last on this path, after every table and relation from the schema
            ' is in place in this instance.
            Me.InitVars
        Else
            ' Any mode other than IncludeSchema: the schema text is read straight into this
            ' instance. No table is wrapped in a typed class on this path.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is complete on both XML paths. The serialized
        ' rows are matched against tables and columns that must already exist.
        Me.GetSerializationData(info, context)
        ' Handlers attach last on the XML paths too, so neither the schema rebuild nor the data
        ' load above raises SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed accessor for the PUERTOS table. Browsable(False) hides it from property grids, and
    ''' DesignerSerializationVisibility.Content makes designers persist the table's contents rather
    ''' than the reference. With no setter, the table instance can't be swapped through this
    ''' property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PUERTOS() As PUERTOSDataTable
        Get
            ' Returns the field directly with no lookup in Tables. If a table named PUERTOS is
            ' later removed from Tables, this property keeps returning that removed instance until
            ' the field is reassigned.
            Return Me.tablePUERTOS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AGENTE_ADUANAL() As AGENTE_ADUANALDataTable
        Get
            Return Me.tableAGENTE_ADUANAL
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PUERTO_SAM3() As PUERTO_SAM3DataTable
        Get
            Return Me.tablePUERTO_SAM3
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BUQUES() As BUQUESDataTable
        Get
            Return Me.tableBUQUES
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMBALAJES() As EMBALAJESDataTable
        Get
            Return Me.tableEMBALAJES
        End Get
    End Property
    
    ''' <summary>
    ''' Not the same table as EMPRESA_ROL further down. Each of the two properties returns its own
    ''' field, and the two tables are added separately by name during deserialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ROLESEMPRESA() As ROLESEMPRESADataTable
        Get
            Return Me.tableROLESEMPRESA
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOS_CONTENEDOR() As TIPOS_CONTENEDORDataTable
        Get
            Return Me.tableTIPOS_CONTENEDOR
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PRODUCTOS() As PRODUCTOSDataTable
        Get
            Return Me.tablePRODUCTOS
        End Get
    End Property
    
    ''' <summary>
    ''' Returns Nothing while its backing field is unassigned. Code that may run before the instance
    ''' is fully set up should check the result before indexing rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMPRESAS() As EMPRESASDataTable
        Get
            Return Me.tableEMPRESAS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPO_DOCUMENTOS() As TIPO_DOCUMENTOSDataTable
        Get
            Return Me.tableTIPO_DOCUMENTOS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ESTADOSDOC() As ESTADOSDOCDataTable
        Get
            Return Me.tableESTADOSDOC
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMPRESA_ROL() As EMPRESA_ROLDataTable
        Get
            Return Me.tableEMPRESA_ROL
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOS_CARGA() As TIPOS_CARGADataTable
        Get
            Return Me.tableTIPOS_CARGA
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TRANSPORTES() As TRANSPORTESDataTable
        Get
            Return Me.tableTRANSPORTES
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMP_TRANSPORTES() As EMP_TRANSPORTESDataTable
        Get
            Return Me.tableEMP_TRANSPORTES
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMP_RECINTOS() As EMP_RECINTOSDataTable
        Get
            Return Me.tableEMP_RECINTOS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property REGIMENES() As REGIMENESDataTable
        Get
            Return Me.tableREGIMENES
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AREAS() As AREASDataTable
        Get
            Return Me.tableAREAS
        End Get
    End Property
    
    ''' <summary>
    ''' Each accessor whose name starts with BUQUES returns an independent table. Nothing here links
    ''' BUQUESATRACADOS rows to BUQUES rows, so any such link must come from a relation in the
    ''' schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BUQUESATRACADOS() As BUQUESATRACADOSDataTable
        Get
            Return Me.tableBUQUESATRACADOS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BUQUESFONDEADOS() As BUQUESFONDEADOSDataTable
        Get
            Return Me.tableBUQUESFONDEADOS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BUQUESHISTORICO() As BUQUESHISTORICODataTable
        Get
            Return Me.tableBUQUESHISTORICO
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BUQUESOPERACION() As BUQUESOPERACIONDataTable
        Get
            Return Me.tableBUQUESOPERACION
        End Get
    End Property
    
    ''' <summary>
    ''' Not the same table as BUQUESPROGRAMADOSPORID. The deserialization constructor matches names
    ''' exactly, so each of the two is wrapped in its own typed class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BUQUESPROGRAMADOS() As BUQUESPROGRAMADOSDataTable
        Get
            Return Me.tableBUQUESPROGRAMADOS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CONDUCTORES() As CONDUCTORESDataTable
        Get
            Return Me.tableCONDUCTORES
        End Get
    End Property
    
    ''' <summary>
    ''' MUELLESDISPONIBLES and MUELLES below are separate tables with separate fields. Filling one
    ''' does not fill the other.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MUELLESDISPONIBLES() As MUELLESDISPONIBLESDataTable
        Get
            Return Me.tableMUELLESDISPONIBLES
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EQUIPOS() As EQUIPOSDataTable
        Get
            Return Me.tableEQUIPOS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MANIOBRISTAS() As MANIOBRISTASDataTable
        Get
            Return Me.tableMANIOBRISTAS
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MARCAS() As MARCASDataTable
        Get
            Return Me.tableMARCAS
        End Get
    End Property
    
    ''' <summary>
    ''' Last typed accessor, following the same pattern as the others. Adding a new table needs its
    ''' own field and property here, plus its own name check in the deserialization constructor, or
    ''' that table will not come back typed after an IncludeSchema round trip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MUELLES() As MUELLESDataTable
        Get
            Return Me.tableMUELLES
        End Get
    End Property
    
End Class
