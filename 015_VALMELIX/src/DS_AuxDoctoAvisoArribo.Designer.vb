'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_AuxDoctoAvisoArribo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_AuxDoctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Private tableAVISOARRIBO_IMPRESION As AVISOARRIBO_IMPRESIONDataTable
    
    Private tableAVISOARRIBO_OP_BUQUE_IMPRESION As AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable
    
    Private tableAVISOARRIBO_MAN_IMPRESION As AVISOARRIBO_MAN_IMPRESIONDataTable
    
    Private tableAVISOARRIBO_ANEXO_IMPRESION As AVISOARRIBO_ANEXO_IMPRESIONDataTable
    
    Private tableBUQUEOPERACION_SELECT As BUQUEOPERACION_SELECTDataTable
    
    Private tableMAN_SELECT As MAN_SELECTDataTable
    
    Private tableINCIDENCIAS As INCIDENCIASDataTable
    
    Private tableNAVIERAS_SELECT As NAVIERAS_SELECTDataTable
    
    Private tableAVISOARRIBO_NAV_IMPRESION As AVISOARRIBO_NAV_IMPRESIONDataTable
    
    Private tableARCHIVOS_SELECT As ARCHIVOS_SELECTDataTable
    
    Private relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION As Global.System.Data.DataRelation
    
    Private relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION As Global.System.Data.DataRelation
    
    Private relationAVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION As Global.System.Data.DataRelation
    
    Private relationAVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("AVISOARRIBO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_IMPRESION")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_OP_BUQUE_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_OP_BUQUE_IMPRESION")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_MAN_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_MAN_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_MAN_IMPRESION")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_ANEXO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_ANEXO_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_ANEXO_IMPRESION")))
            End If
            If (Not (ds.Tables("BUQUEOPERACION_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUEOPERACION_SELECTDataTable(ds.Tables("BUQUEOPERACION_SELECT")))
            End If
            If (Not (ds.Tables("MAN_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New MAN_SELECTDataTable(ds.Tables("MAN_SELECT")))
            End If
            If (Not (ds.Tables("INCIDENCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New INCIDENCIASDataTable(ds.Tables("INCIDENCIAS")))
            End If
            If (Not (ds.Tables("NAVIERAS_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERAS_SELECTDataTable(ds.Tables("NAVIERAS_SELECT")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_NAV_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_NAV_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_NAV_IMPRESION")))
            End If
            If (Not (ds.Tables("ARCHIVOS_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New ARCHIVOS_SELECTDataTable(ds.Tables("ARCHIVOS_SELECT")))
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
    Public ReadOnly Property AVISOARRIBO_IMPRESION() As AVISOARRIBO_IMPRESIONDataTable
        Get
            Return Me.tableAVISOARRIBO_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_OP_BUQUE_IMPRESION() As AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable
        Get
            Return Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_MAN_IMPRESION() As AVISOARRIBO_MAN_IMPRESIONDataTable
        Get
            Return Me.tableAVISOARRIBO_MAN_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_ANEXO_IMPRESION() As AVISOARRIBO_ANEXO_IMPRESIONDataTable
        Get
            Return Me.tableAVISOARRIBO_ANEXO_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BUQUEOPERACION_SELECT() As BUQUEOPERACION_SELECTDataTable
        Get
            Return Me.tableBUQUEOPERACION_SELECT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MAN_SELECT() As MAN_SELECTDataTable
        Get
            Return Me.tableMAN_SELECT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INCIDENCIAS() As INCIDENCIASDataTable
        Get
            Return Me.tableINCIDENCIAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAVIERAS_SELECT() As NAVIERAS_SELECTDataTable
        Get
            Return Me.tableNAVIERAS_SELECT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_NAV_IMPRESION() As AVISOARRIBO_NAV_IMPRESIONDataTable
        Get
            Return Me.tableAVISOARRIBO_NAV_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARCHIVOS_SELECT() As ARCHIVOS_SELECTDataTable
        Get
            Return Me.tableARCHIVOS_SELECT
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
        Dim cln As DS_AuxDoctoAvisoArribo = CType(MyBase.Clone,DS_AuxDoctoAvisoArribo)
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
            If (Not (ds.Tables("AVISOARRIBO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_IMPRESION")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_OP_BUQUE_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_OP_BUQUE_IMPRESION")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_MAN_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_MAN_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_MAN_IMPRESION")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_ANEXO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_ANEXO_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_ANEXO_IMPRESION")))
            End If
            If (Not (ds.Tables("BUQUEOPERACION_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUEOPERACION_SELECTDataTable(ds.Tables("BUQUEOPERACION_SELECT")))
            End If
            If (Not (ds.Tables("MAN_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New MAN_SELECTDataTable(ds.Tables("MAN_SELECT")))
            End If
            If (Not (ds.Tables("INCIDENCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New INCIDENCIASDataTable(ds.Tables("INCIDENCIAS")))
            End If
            If (Not (ds.Tables("NAVIERAS_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERAS_SELECTDataTable(ds.Tables("NAVIERAS_SELECT")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_NAV_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_NAV_IMPRESIONDataTable(ds.Tables("AVISOARRIBO_NAV_IMPRESION")))
            End If
            If (Not (ds.Tables("ARCHIVOS_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New ARCHIVOS_SELECTDataTable(ds.Tables("ARCHIVOS_SELECT")))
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
        Me.tableAVISOARRIBO_IMPRESION = CType(MyBase.Tables("AVISOARRIBO_IMPRESION"),AVISOARRIBO_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_IMPRESION) Is Nothing) Then
                Me.tableAVISOARRIBO_IMPRESION.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION = CType(MyBase.Tables("AVISOARRIBO_OP_BUQUE_IMPRESION"),AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION) Is Nothing) Then
                Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_MAN_IMPRESION = CType(MyBase.Tables("AVISOARRIBO_MAN_IMPRESION"),AVISOARRIBO_MAN_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_MAN_IMPRESION) Is Nothing) Then
                Me.tableAVISOARRIBO_MAN_IMPRESION.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_ANEXO_IMPRESION = CType(MyBase.Tables("AVISOARRIBO_ANEXO_IMPRESION"),AVISOARRIBO_ANEXO_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_ANEXO_IMPRESION) Is Nothing) Then
                Me.tableAVISOARRIBO_ANEXO_IMPRESION.InitVars
            End If
        End If
        Me.tableBUQUEOPERACION_SELECT = CType(MyBase.Tables("BUQUEOPERACION_SELECT"),BUQUEOPERACION_SELECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBUQUEOPERACION_SELECT) Is Nothing) Then
                Me.tableBUQUEOPERACION_SELECT.InitVars
            End If
        End If
        Me.tableMAN_SELECT = CType(MyBase.Tables("MAN_SELECT"),MAN_SELECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAN_SELECT) Is Nothing) Then
                Me.tableMAN_SELECT.InitVars
            End If
        End If
        Me.tableINCIDENCIAS = CType(MyBase.Tables("INCIDENCIAS"),INCIDENCIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCIDENCIAS) Is Nothing) Then
                Me.tableINCIDENCIAS.InitVars
            End If
        End If
        Me.tableNAVIERAS_SELECT = CType(MyBase.Tables("NAVIERAS_SELECT"),NAVIERAS_SELECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAVIERAS_SELECT) Is Nothing) Then
                Me.tableNAVIERAS_SELECT.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_NAV_IMPRESION = CType(MyBase.Tables("AVISOARRIBO_NAV_IMPRESION"),AVISOARRIBO_NAV_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_NAV_IMPRESION) Is Nothing) Then
                Me.tableAVISOARRIBO_NAV_IMPRESION.InitVars
            End If
        End If
        Me.tableARCHIVOS_SELECT = CType(MyBase.Tables("ARCHIVOS_SELECT"),ARCHIVOS_SELECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARCHIVOS_SELECT) Is Nothing) Then
                Me.tableARCHIVOS_SELECT.InitVars
            End If
        End If
        Me.relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION = Me.Relations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION")
        Me.relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION = Me.Relations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION")
        Me.relationAVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION = Me.Relations("AVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION")
        Me.relationAVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION = Me.Relations("AVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_AuxDoctoAvisoArribo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_AuxDoctoAvisoArribo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAVISOARRIBO_IMPRESION = New AVISOARRIBO_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_IMPRESION)
        Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION = New AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION)
        Me.tableAVISOARRIBO_MAN_IMPRESION = New AVISOARRIBO_MAN_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_MAN_IMPRESION)
        Me.tableAVISOARRIBO_ANEXO_IMPRESION = New AVISOARRIBO_ANEXO_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_ANEXO_IMPRESION)
        Me.tableBUQUEOPERACION_SELECT = New BUQUEOPERACION_SELECTDataTable()
        MyBase.Tables.Add(Me.tableBUQUEOPERACION_SELECT)
        Me.tableMAN_SELECT = New MAN_SELECTDataTable()
        MyBase.Tables.Add(Me.tableMAN_SELECT)
        Me.tableINCIDENCIAS = New INCIDENCIASDataTable()
        MyBase.Tables.Add(Me.tableINCIDENCIAS)
        Me.tableNAVIERAS_SELECT = New NAVIERAS_SELECTDataTable()
        MyBase.Tables.Add(Me.tableNAVIERAS_SELECT)
        Me.tableAVISOARRIBO_NAV_IMPRESION = New AVISOARRIBO_NAV_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_NAV_IMPRESION)
        Me.tableARCHIVOS_SELECT = New ARCHIVOS_SELECTDataTable()
        MyBase.Tables.Add(Me.tableARCHIVOS_SELECT)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.CODIGOColumn})
        Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_NAV_IMPRESION.CODIGOColumn})
        Me.tableAVISOARRIBO_NAV_IMPRESION.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION = New Global.System.Data.DataRelation("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION)
        Me.relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION = New Global.System.Data.DataRelation("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_NAV_IMPRESION.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION)
        Me.relationAVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION = New Global.System.Data.DataRelation("AVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_MAN_IMPRESION.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationAVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION)
        Me.relationAVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION = New Global.System.Data.DataRelation("AVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_ANEXO_IMPRESION.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationAVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_OP_BUQUE_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_MAN_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_ANEXO_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBUQUEOPERACION_SELECT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMAN_SELECT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCIDENCIAS() As Boolean
        Return false
    End Function
    
End Class
