Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Ds_SAMM3_Catalogo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Ds_SAMM3_Catalogo
    Inherits Global.System.Data.DataSet
    
    Private tablePAISES As PAISESDataTable
    
    Private tableADUANASECCION As ADUANASECCIONDataTable
    
    Private tablePUERTOS As PUERTOSDataTable
    
    Private tableRECINTOS As RECINTOSDataTable
    
    Private tableTEMBALAJES As TEMBALAJESDataTable
    
    Private tableTMERCANCIAS As TMERCANCIASDataTable
    
    Private tableTMOVIMIENTOS As TMOVIMIENTOSDataTable
    
    Private tableTCONTENEDORES As TCONTENEDORESDataTable
    
    Private tableTUNIDADMEDIDA As TUNIDADMEDIDADataTable
    
    Private tableTIDENTIFICADORES As TIDENTIFICADORESDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PAISES")) Is Nothing) Then
                MyBase.Tables.Add(New PAISESDataTable(ds.Tables("PAISES")))
            End If
            If (Not (ds.Tables("ADUANASECCION")) Is Nothing) Then
                MyBase.Tables.Add(New ADUANASECCIONDataTable(ds.Tables("ADUANASECCION")))
            End If
            If (Not (ds.Tables("PUERTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTOSDataTable(ds.Tables("PUERTOS")))
            End If
            If (Not (ds.Tables("RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSDataTable(ds.Tables("RECINTOS")))
            End If
            If (Not (ds.Tables("TEMBALAJES")) Is Nothing) Then
                MyBase.Tables.Add(New TEMBALAJESDataTable(ds.Tables("TEMBALAJES")))
            End If
            If (Not (ds.Tables("TMERCANCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New TMERCANCIASDataTable(ds.Tables("TMERCANCIAS")))
            End If
            If (Not (ds.Tables("TMOVIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TMOVIMIENTOSDataTable(ds.Tables("TMOVIMIENTOS")))
            End If
            If (Not (ds.Tables("TCONTENEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New TCONTENEDORESDataTable(ds.Tables("TCONTENEDORES")))
            End If
            If (Not (ds.Tables("TUNIDADMEDIDA")) Is Nothing) Then
                MyBase.Tables.Add(New TUNIDADMEDIDADataTable(ds.Tables("TUNIDADMEDIDA")))
            End If
            If (Not (ds.Tables("TIDENTIFICADORES")) Is Nothing) Then
                MyBase.Tables.Add(New TIDENTIFICADORESDataTable(ds.Tables("TIDENTIFICADORES")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAISES() As PAISESDataTable
        Get
            Return Me.tablePAISES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ADUANASECCION() As ADUANASECCIONDataTable
        Get
            Return Me.tableADUANASECCION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PUERTOS() As PUERTOSDataTable
        Get
            Return Me.tablePUERTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECINTOS() As RECINTOSDataTable
        Get
            Return Me.tableRECINTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TEMBALAJES() As TEMBALAJESDataTable
        Get
            Return Me.tableTEMBALAJES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMERCANCIAS() As TMERCANCIASDataTable
        Get
            Return Me.tableTMERCANCIAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TMOVIMIENTOS() As TMOVIMIENTOSDataTable
        Get
            Return Me.tableTMOVIMIENTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCONTENEDORES() As TCONTENEDORESDataTable
        Get
            Return Me.tableTCONTENEDORES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TUNIDADMEDIDA() As TUNIDADMEDIDADataTable
        Get
            Return Me.tableTUNIDADMEDIDA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIDENTIFICADORES() As TIDENTIFICADORESDataTable
        Get
            Return Me.tableTIDENTIFICADORES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Ds_SAMM3_Catalogo = CType(MyBase.Clone,Ds_SAMM3_Catalogo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PAISES")) Is Nothing) Then
                MyBase.Tables.Add(New PAISESDataTable(ds.Tables("PAISES")))
            End If
            If (Not (ds.Tables("ADUANASECCION")) Is Nothing) Then
                MyBase.Tables.Add(New ADUANASECCIONDataTable(ds.Tables("ADUANASECCION")))
            End If
            If (Not (ds.Tables("PUERTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTOSDataTable(ds.Tables("PUERTOS")))
            End If
            If (Not (ds.Tables("RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSDataTable(ds.Tables("RECINTOS")))
            End If
            If (Not (ds.Tables("TEMBALAJES")) Is Nothing) Then
                MyBase.Tables.Add(New TEMBALAJESDataTable(ds.Tables("TEMBALAJES")))
            End If
            If (Not (ds.Tables("TMERCANCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New TMERCANCIASDataTable(ds.Tables("TMERCANCIAS")))
            End If
            If (Not (ds.Tables("TMOVIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TMOVIMIENTOSDataTable(ds.Tables("TMOVIMIENTOS")))
            End If
            If (Not (ds.Tables("TCONTENEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New TCONTENEDORESDataTable(ds.Tables("TCONTENEDORES")))
            End If
            If (Not (ds.Tables("TUNIDADMEDIDA")) Is Nothing) Then
                MyBase.Tables.Add(New TUNIDADMEDIDADataTable(ds.Tables("TUNIDADMEDIDA")))
            End If
            If (Not (ds.Tables("TIDENTIFICADORES")) Is Nothing) Then
                MyBase.Tables.Add(New TIDENTIFICADORESDataTable(ds.Tables("TIDENTIFICADORES")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePAISES = CType(MyBase.Tables("PAISES"),PAISESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAISES) Is Nothing) Then
                Me.tablePAISES.InitVars
            End If
        End If
        Me.tableADUANASECCION = CType(MyBase.Tables("ADUANASECCION"),ADUANASECCIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableADUANASECCION) Is Nothing) Then
                Me.tableADUANASECCION.InitVars
            End If
        End If
        Me.tablePUERTOS = CType(MyBase.Tables("PUERTOS"),PUERTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePUERTOS) Is Nothing) Then
                Me.tablePUERTOS.InitVars
            End If
        End If
        Me.tableRECINTOS = CType(MyBase.Tables("RECINTOS"),RECINTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECINTOS) Is Nothing) Then
                Me.tableRECINTOS.InitVars
            End If
        End If
        Me.tableTEMBALAJES = CType(MyBase.Tables("TEMBALAJES"),TEMBALAJESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTEMBALAJES) Is Nothing) Then
                Me.tableTEMBALAJES.InitVars
            End If
        End If
        Me.tableTMERCANCIAS = CType(MyBase.Tables("TMERCANCIAS"),TMERCANCIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTMERCANCIAS) Is Nothing) Then
                Me.tableTMERCANCIAS.InitVars
            End If
        End If
        Me.tableTMOVIMIENTOS = CType(MyBase.Tables("TMOVIMIENTOS"),TMOVIMIENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTMOVIMIENTOS) Is Nothing) Then
                Me.tableTMOVIMIENTOS.InitVars
            End If
        End If
        Me.tableTCONTENEDORES = CType(MyBase.Tables("TCONTENEDORES"),TCONTENEDORESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCONTENEDORES) Is Nothing) Then
                Me.tableTCONTENEDORES.InitVars
            End If
        End If
        Me.tableTUNIDADMEDIDA = CType(MyBase.Tables("TUNIDADMEDIDA"),TUNIDADMEDIDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTUNIDADMEDIDA) Is Nothing) Then
                Me.tableTUNIDADMEDIDA.InitVars
            End If
        End If
        Me.tableTIDENTIFICADORES = CType(MyBase.Tables("TIDENTIFICADORES"),TIDENTIFICADORESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIDENTIFICADORES) Is Nothing) Then
                Me.tableTIDENTIFICADORES.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Ds_SAMM3_Catalogo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Ds_SAMM3_Catalogo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePAISES = New PAISESDataTable()
        MyBase.Tables.Add(Me.tablePAISES)
        Me.tableADUANASECCION = New ADUANASECCIONDataTable()
        MyBase.Tables.Add(Me.tableADUANASECCION)
        Me.tablePUERTOS = New PUERTOSDataTable()
        MyBase.Tables.Add(Me.tablePUERTOS)
        Me.tableRECINTOS = New RECINTOSDataTable()
        MyBase.Tables.Add(Me.tableRECINTOS)
        Me.tableTEMBALAJES = New TEMBALAJESDataTable()
        MyBase.Tables.Add(Me.tableTEMBALAJES)
        Me.tableTMERCANCIAS = New TMERCANCIASDataTable()
        MyBase.Tables.Add(Me.tableTMERCANCIAS)
        Me.tableTMOVIMIENTOS = New TMOVIMIENTOSDataTable()
        MyBase.Tables.Add(Me.tableTMOVIMIENTOS)
        Me.tableTCONTENEDORES = New TCONTENEDORESDataTable()
        MyBase.Tables.Add(Me.tableTCONTENEDORES)
        Me.tableTUNIDADMEDIDA = New TUNIDADMEDIDADataTable()
        MyBase.Tables.Add(Me.tableTUNIDADMEDIDA)
        Me.tableTIDENTIFICADORES = New TIDENTIFICADORESDataTable()
        MyBase.Tables.Add(Me.tableTIDENTIFICADORES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePAISES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeADUANASECCION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePUERTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRECINTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTEMBALAJES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTMERCANCIAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTMOVIMIENTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCONTENEDORES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTUNIDADMEDIDA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTIDENTIFICADORES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Ds_SAMM3_Catalogo = New Ds_SAMM3_Catalogo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PAISESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClave As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAISES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAISESRow
            Get
                Return CType(Me.Rows(index),PAISESRow)
            End Get
        End Property
        
        Public Event PAISESRowChanging As PAISESRowChangeEventHandler
        
        Public Event PAISESRowChanged As PAISESRowChangeEventHandler
        
        Public Event PAISESRowDeleting As PAISESRowChangeEventHandler
        
        Public Event PAISESRowDeleted As PAISESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAISESRow(ByVal row As PAISESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAISESRow(ByVal Clave As String, ByVal Nombre As String) As PAISESRow
            Dim rowPAISESRow As PAISESRow = CType(Me.NewRow,PAISESRow)
            Dim columnValuesArray() As Object = New Object() {Clave, Nombre}
            rowPAISESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAISESRow)
            Return rowPAISESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAISESDataTable = CType(MyBase.Clone,PAISESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAISESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClave = MyBase.Columns("Clave")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClave = New Global.System.Data.DataColumn("Clave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClave)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAISESRow() As PAISESRow
            Return CType(Me.NewRow,PAISESRow)
        End Function
        
    End Class
    
End Class
