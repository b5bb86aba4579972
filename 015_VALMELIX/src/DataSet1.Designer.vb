'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableT901 As T901DataTable
    
    Private tableT902 As T902DataTable
    
    Private tableT950 As T950DataTable
    
    Private tableT977 As T977DataTable
    
    Private tableT976 As T976DataTable
    
    Private tableT951 As T951DataTable
    
    Private tableT952 As T952DataTable
    
    Private tableT953 As T953DataTable
    
    Private tableT801 As T801DataTable
    
    Private tableT900 As T900DataTable
    
    Private tableT978 As T978DataTable
    
    Private tableT980 As T980DataTable
    
    Private relationT976_T977 As Global.System.Data.DataRelation
    
    Private relationFK_T950_T976 As Global.System.Data.DataRelation
    
    Private relationFK_T950_T951 As Global.System.Data.DataRelation
    
    Private relationFK_T950_T952 As Global.System.Data.DataRelation
    
    Private relationFK_T950_T953 As Global.System.Data.DataRelation
    
    Private relationFK_T976_T978 As Global.System.Data.DataRelation
    
    Private relationFK_T976_T980 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("T901")) Is Nothing) Then
                MyBase.Tables.Add(New T901DataTable(ds.Tables("T901")))
            End If
            If (Not (ds.Tables("T902")) Is Nothing) Then
                MyBase.Tables.Add(New T902DataTable(ds.Tables("T902")))
            End If
            If (Not (ds.Tables("T950")) Is Nothing) Then
                MyBase.Tables.Add(New T950DataTable(ds.Tables("T950")))
            End If
            If (Not (ds.Tables("T977")) Is Nothing) Then
                MyBase.Tables.Add(New T977DataTable(ds.Tables("T977")))
            End If
            If (Not (ds.Tables("T976")) Is Nothing) Then
                MyBase.Tables.Add(New T976DataTable(ds.Tables("T976")))
            End If
            If (Not (ds.Tables("T951")) Is Nothing) Then
                MyBase.Tables.Add(New T951DataTable(ds.Tables("T951")))
            End If
            If (Not (ds.Tables("T952")) Is Nothing) Then
                MyBase.Tables.Add(New T952DataTable(ds.Tables("T952")))
            End If
            If (Not (ds.Tables("T953")) Is Nothing) Then
                MyBase.Tables.Add(New T953DataTable(ds.Tables("T953")))
            End If
            If (Not (ds.Tables("T801")) Is Nothing) Then
                MyBase.Tables.Add(New T801DataTable(ds.Tables("T801")))
            End If
            If (Not (ds.Tables("T900")) Is Nothing) Then
                MyBase.Tables.Add(New T900DataTable(ds.Tables("T900")))
            End If
            If (Not (ds.Tables("T978")) Is Nothing) Then
                MyBase.Tables.Add(New T978DataTable(ds.Tables("T978")))
            End If
            If (Not (ds.Tables("T980")) Is Nothing) Then
                MyBase.Tables.Add(New T980DataTable(ds.Tables("T980")))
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
    Public ReadOnly Property T901() As T901DataTable
        Get
            Return Me.tableT901
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T902() As T902DataTable
        Get
            Return Me.tableT902
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T950() As T950DataTable
        Get
            Return Me.tableT950
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T977() As T977DataTable
        Get
            Return Me.tableT977
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T976() As T976DataTable
        Get
            Return Me.tableT976
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T951() As T951DataTable
        Get
            Return Me.tableT951
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T952() As T952DataTable
        Get
            Return Me.tableT952
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T953() As T953DataTable
        Get
            Return Me.tableT953
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T801() As T801DataTable
        Get
            Return Me.tableT801
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T900() As T900DataTable
        Get
            Return Me.tableT900
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T978() As T978DataTable
        Get
            Return Me.tableT978
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T980() As T980DataTable
        Get
            Return Me.tableT980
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
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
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
            If (Not (ds.Tables("T901")) Is Nothing) Then
                MyBase.Tables.Add(New T901DataTable(ds.Tables("T901")))
            End If
            If (Not (ds.Tables("T902")) Is Nothing) Then
                MyBase.Tables.Add(New T902DataTable(ds.Tables("T902")))
            End If
            If (Not (ds.Tables("T950")) Is Nothing) Then
                MyBase.Tables.Add(New T950DataTable(ds.Tables("T950")))
            End If
            If (Not (ds.Tables("T977")) Is Nothing) Then
                MyBase.Tables.Add(New T977DataTable(ds.Tables("T977")))
            End If
            If (Not (ds.Tables("T976")) Is Nothing) Then
                MyBase.Tables.Add(New T976DataTable(ds.Tables("T976")))
            End If
            If (Not (ds.Tables("T951")) Is Nothing) Then
                MyBase.Tables.Add(New T951DataTable(ds.Tables("T951")))
            End If
            If (Not (ds.Tables("T952")) Is Nothing) Then
                MyBase.Tables.Add(New T952DataTable(ds.Tables("T952")))
            End If
            If (Not (ds.Tables("T953")) Is Nothing) Then
                MyBase.Tables.Add(New T953DataTable(ds.Tables("T953")))
            End If
            If (Not (ds.Tables("T801")) Is Nothing) Then
                MyBase.Tables.Add(New T801DataTable(ds.Tables("T801")))
            End If
            If (Not (ds.Tables("T900")) Is Nothing) Then
                MyBase.Tables.Add(New T900DataTable(ds.Tables("T900")))
            End If
            If (Not (ds.Tables("T978")) Is Nothing) Then
                MyBase.Tables.Add(New T978DataTable(ds.Tables("T978")))
            End If
            If (Not (ds.Tables("T980")) Is Nothing) Then
                MyBase.Tables.Add(New T980DataTable(ds.Tables("T980")))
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
        Me.tableT901 = CType(MyBase.Tables("T901"),T901DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT901) Is Nothing) Then
                Me.tableT901.InitVars
            End If
        End If
        Me.tableT902 = CType(MyBase.Tables("T902"),T902DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT902) Is Nothing) Then
                Me.tableT902.InitVars
            End If
        End If
        Me.tableT950 = CType(MyBase.Tables("T950"),T950DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT950) Is Nothing) Then
                Me.tableT950.InitVars
            End If
        End If
        Me.tableT977 = CType(MyBase.Tables("T977"),T977DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT977) Is Nothing) Then
                Me.tableT977.InitVars
            End If
        End If
        Me.tableT976 = CType(MyBase.Tables("T976"),T976DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT976) Is Nothing) Then
                Me.tableT976.InitVars
            End If
        End If
        Me.tableT951 = CType(MyBase.Tables("T951"),T951DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT951) Is Nothing) Then
                Me.tableT951.InitVars
            End If
        End If
        Me.tableT952 = CType(MyBase.Tables("T952"),T952DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT952) Is Nothing) Then
                Me.tableT952.InitVars
            End If
        End If
        Me.tableT953 = CType(MyBase.Tables("T953"),T953DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT953) Is Nothing) Then
                Me.tableT953.InitVars
            End If
        End If
        Me.tableT801 = CType(MyBase.Tables("T801"),T801DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT801) Is Nothing) Then
                Me.tableT801.InitVars
            End If
        End If
        Me.tableT900 = CType(MyBase.Tables("T900"),T900DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT900) Is Nothing) Then
                Me.tableT900.InitVars
            End If
        End If
        Me.tableT978 = CType(MyBase.Tables("T978"),T978DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT978) Is Nothing) Then
                Me.tableT978.InitVars
            End If
        End If
        Me.tableT980 = CType(MyBase.Tables("T980"),T980DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT980) Is Nothing) Then
                Me.tableT980.InitVars
            End If
        End If
        Me.relationT976_T977 = Me.Relations("T976_T977")
        Me.relationFK_T950_T976 = Me.Relations("FK_T950_T976")
        Me.relationFK_T950_T951 = Me.Relations("FK_T950_T951")
        Me.relationFK_T950_T952 = Me.Relations("FK_T950_T952")
        Me.relationFK_T950_T953 = Me.Relations("FK_T950_T953")
        Me.relationFK_T976_T978 = Me.Relations("FK_T976_T978")
        Me.relationFK_T976_T980 = Me.Relations("FK_T976_T980")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT901 = New T901DataTable()
        MyBase.Tables.Add(Me.tableT901)
        Me.tableT902 = New T902DataTable()
        MyBase.Tables.Add(Me.tableT902)
        Me.tableT950 = New T950DataTable()
        MyBase.Tables.Add(Me.tableT950)
        Me.tableT977 = New T977DataTable()
        MyBase.Tables.Add(Me.tableT977)
        Me.tableT976 = New T976DataTable()
        MyBase.Tables.Add(Me.tableT976)
        Me.tableT951 = New T951DataTable()
        MyBase.Tables.Add(Me.tableT951)
        Me.tableT952 = New T952DataTable()
        MyBase.Tables.Add(Me.tableT952)
        Me.tableT953 = New T953DataTable()
        MyBase.Tables.Add(Me.tableT953)
        Me.tableT801 = New T801DataTable()
        MyBase.Tables.Add(Me.tableT801)
        Me.tableT900 = New T900DataTable()
        MyBase.Tables.Add(Me.tableT900)
        Me.tableT978 = New T978DataTable()
        MyBase.Tables.Add(Me.tableT978)
        Me.tableT980 = New T980DataTable()
        MyBase.Tables.Add(Me.tableT980)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("T976_T977", New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn, Me.tableT976.SecuenciaColumn}, New Global.System.Data.DataColumn() {Me.tableT977.ConocimientoColumn, Me.tableT977.SecuenciaColumn})
        Me.tableT977.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_T950_T976", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn})
        Me.tableT976.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_T950_T951", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT951.ConocimientoColumn})
        Me.tableT951.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_T950_T952", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT952.ConocimientoColumn})
        Me.tableT952.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_T950_T953", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT953.ConocimientoColumn})
        Me.tableT953.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_T976_T978", New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn, Me.tableT976.SecuenciaColumn}, New Global.System.Data.DataColumn() {Me.tableT978.ConocimientoColumn, Me.tableT978.SecuenciaColumn})
        Me.tableT978.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_T976_T980", New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn, Me.tableT976.SecuenciaColumn}, New Global.System.Data.DataColumn() {Me.tableT980.ConocimientoColumn, Me.tableT980.SecuenciaColumn})
        Me.tableT980.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationT976_T977 = New Global.System.Data.DataRelation("T976_T977", New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn, Me.tableT976.SecuenciaColumn}, New Global.System.Data.DataColumn() {Me.tableT977.ConocimientoColumn, Me.tableT977.SecuenciaColumn}, false)
        Me.Relations.Add(Me.relationT976_T977)
        Me.relationFK_T950_T976 = New Global.System.Data.DataRelation("FK_T950_T976", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn}, false)
        Me.Relations.Add(Me.relationFK_T950_T976)
        Me.relationFK_T950_T951 = New Global.System.Data.DataRelation("FK_T950_T951", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT951.ConocimientoColumn}, false)
        Me.Relations.Add(Me.relationFK_T950_T951)
        Me.relationFK_T950_T952 = New Global.System.Data.DataRelation("FK_T950_T952", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT952.ConocimientoColumn}, false)
        Me.Relations.Add(Me.relationFK_T950_T952)
        Me.relationFK_T950_T953 = New Global.System.Data.DataRelation("FK_T950_T953", New Global.System.Data.DataColumn() {Me.tableT950.ConocimientoColumn}, New Global.System.Data.DataColumn() {Me.tableT953.ConocimientoColumn}, false)
        Me.Relations.Add(Me.relationFK_T950_T953)
        Me.relationFK_T976_T978 = New Global.System.Data.DataRelation("FK_T976_T978", New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn, Me.tableT976.SecuenciaColumn}, New Global.System.Data.DataColumn() {Me.tableT978.ConocimientoColumn, Me.tableT978.SecuenciaColumn}, false)
        Me.Relations.Add(Me.relationFK_T976_T978)
        Me.relationFK_T976_T980 = New Global.System.Data.DataRelation("FK_T976_T980", New Global.System.Data.DataColumn() {Me.tableT976.ConocimientoColumn, Me.tableT976.SecuenciaColumn}, New Global.System.Data.DataColumn() {Me.tableT980.ConocimientoColumn, Me.tableT980.SecuenciaColumn}, false)
        Me.Relations.Add(Me.relationFK_T976_T980)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT901() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT902() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT950() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT977() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT976() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT951() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT952() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT953() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT801() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT900() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT978() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeT980() As Boolean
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
        Dim ds As DataSet1 = New DataSet1()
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
End Class
