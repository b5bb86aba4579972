Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_doctoFormatoUnico"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DS_doctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    Private tableFORMATOUNICO As FORMATOUNICODataTable
    
    Private tableFORMATOUNICO_PERSONAL As FORMATOUNICO_PERSONALDataTable
    
    Private tableFORMATOUNICO_VEHICULOS As FORMATOUNICO_VEHICULOSDataTable
    
    Private tableFORMATOUNICO_PERSONAL_ARCHIVO As FORMATOUNICO_PERSONAL_ARCHIVODataTable
    
    Private tableFORMATOUNICO_VEHICULO_ARCHIVO As FORMATOUNICO_VEHICULO_ARCHIVODataTable
    
    Private tableFORMATOUNICO_ARCHIVO As FORMATOUNICO_ARCHIVODataTable
    
    Private relationFK_FORMATOUNICO_FORMATOUNICO_PERSONAL As Global.System.Data.DataRelation
    
    Private relationFK_FORMATOUNICO_FORMATOUNICO_VEHICULOS As Global.System.Data.DataRelation
    
    Private relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO As Global.System.Data.DataRelation
    
    Private relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO As Global.System.Data.DataRelation
    
    Private relationFORMATOUNICO_FORMATOUNICO_ARCHIVOS As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("FORMATOUNICO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICODataTable(ds.Tables("FORMATOUNICO")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_PERSONAL")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_PERSONALDataTable(ds.Tables("FORMATOUNICO_PERSONAL")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_VEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_VEHICULOSDataTable(ds.Tables("FORMATOUNICO_VEHICULOS")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_PERSONAL_ARCHIVO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_PERSONAL_ARCHIVODataTable(ds.Tables("FORMATOUNICO_PERSONAL_ARCHIVO")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_VEHICULO_ARCHIVO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_VEHICULO_ARCHIVODataTable(ds.Tables("FORMATOUNICO_VEHICULO_ARCHIVO")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_ARCHIVO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_ARCHIVODataTable(ds.Tables("FORMATOUNICO_ARCHIVO")))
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
    Public ReadOnly Property FORMATOUNICO() As FORMATOUNICODataTable
        Get
            Return Me.tableFORMATOUNICO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICO_PERSONAL() As FORMATOUNICO_PERSONALDataTable
        Get
            Return Me.tableFORMATOUNICO_PERSONAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICO_VEHICULOS() As FORMATOUNICO_VEHICULOSDataTable
        Get
            Return Me.tableFORMATOUNICO_VEHICULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICO_PERSONAL_ARCHIVO() As FORMATOUNICO_PERSONAL_ARCHIVODataTable
        Get
            Return Me.tableFORMATOUNICO_PERSONAL_ARCHIVO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICO_VEHICULO_ARCHIVO() As FORMATOUNICO_VEHICULO_ARCHIVODataTable
        Get
            Return Me.tableFORMATOUNICO_VEHICULO_ARCHIVO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORMATOUNICO_ARCHIVO() As FORMATOUNICO_ARCHIVODataTable
        Get
            Return Me.tableFORMATOUNICO_ARCHIVO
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
        Dim cln As DS_doctoFormatoUnico = CType(MyBase.Clone,DS_doctoFormatoUnico)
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
            If (Not (ds.Tables("FORMATOUNICO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICODataTable(ds.Tables("FORMATOUNICO")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_PERSONAL")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_PERSONALDataTable(ds.Tables("FORMATOUNICO_PERSONAL")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_VEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_VEHICULOSDataTable(ds.Tables("FORMATOUNICO_VEHICULOS")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_PERSONAL_ARCHIVO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_PERSONAL_ARCHIVODataTable(ds.Tables("FORMATOUNICO_PERSONAL_ARCHIVO")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_VEHICULO_ARCHIVO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_VEHICULO_ARCHIVODataTable(ds.Tables("FORMATOUNICO_VEHICULO_ARCHIVO")))
            End If
            If (Not (ds.Tables("FORMATOUNICO_ARCHIVO")) Is Nothing) Then
                MyBase.Tables.Add(New FORMATOUNICO_ARCHIVODataTable(ds.Tables("FORMATOUNICO_ARCHIVO")))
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
        Me.tableFORMATOUNICO = CType(MyBase.Tables("FORMATOUNICO"),FORMATOUNICODataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORMATOUNICO) Is Nothing) Then
                Me.tableFORMATOUNICO.InitVars
            End If
        End If
        Me.tableFORMATOUNICO_PERSONAL = CType(MyBase.Tables("FORMATOUNICO_PERSONAL"),FORMATOUNICO_PERSONALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORMATOUNICO_PERSONAL) Is Nothing) Then
                Me.tableFORMATOUNICO_PERSONAL.InitVars
            End If
        End If
        Me.tableFORMATOUNICO_VEHICULOS = CType(MyBase.Tables("FORMATOUNICO_VEHICULOS"),FORMATOUNICO_VEHICULOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORMATOUNICO_VEHICULOS) Is Nothing) Then
                Me.tableFORMATOUNICO_VEHICULOS.InitVars
            End If
        End If
        Me.tableFORMATOUNICO_PERSONAL_ARCHIVO = CType(MyBase.Tables("FORMATOUNICO_PERSONAL_ARCHIVO"),FORMATOUNICO_PERSONAL_ARCHIVODataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORMATOUNICO_PERSONAL_ARCHIVO) Is Nothing) Then
                Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.InitVars
            End If
        End If
        Me.tableFORMATOUNICO_VEHICULO_ARCHIVO = CType(MyBase.Tables("FORMATOUNICO_VEHICULO_ARCHIVO"),FORMATOUNICO_VEHICULO_ARCHIVODataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORMATOUNICO_VEHICULO_ARCHIVO) Is Nothing) Then
                Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.InitVars
            End If
        End If
        Me.tableFORMATOUNICO_ARCHIVO = CType(MyBase.Tables("FORMATOUNICO_ARCHIVO"),FORMATOUNICO_ARCHIVODataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORMATOUNICO_ARCHIVO) Is Nothing) Then
                Me.tableFORMATOUNICO_ARCHIVO.InitVars
            End If
        End If
        Me.relationFK_FORMATOUNICO_FORMATOUNICO_PERSONAL = Me.Relations("FK_FORMATOUNICO_FORMATOUNICO_PERSONAL")
        Me.relationFK_FORMATOUNICO_FORMATOUNICO_VEHICULOS = Me.Relations("FK_FORMATOUNICO_FORMATOUNICO_VEHICULOS")
        Me.relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO = Me.Relations("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO")
        Me.relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO = Me.Relations("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO")
        Me.relationFORMATOUNICO_FORMATOUNICO_ARCHIVOS = Me.Relations("FORMATOUNICO_FORMATOUNICO_ARCHIVOS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_doctoFormatoUnico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_doctoFormatoUnico.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFORMATOUNICO = New FORMATOUNICODataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICO)
        Me.tableFORMATOUNICO_PERSONAL = New FORMATOUNICO_PERSONALDataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICO_PERSONAL)
        Me.tableFORMATOUNICO_VEHICULOS = New FORMATOUNICO_VEHICULOSDataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICO_VEHICULOS)
        Me.tableFORMATOUNICO_PERSONAL_ARCHIVO = New FORMATOUNICO_PERSONAL_ARCHIVODataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICO_PERSONAL_ARCHIVO)
        Me.tableFORMATOUNICO_VEHICULO_ARCHIVO = New FORMATOUNICO_VEHICULO_ARCHIVODataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICO_VEHICULO_ARCHIVO)
        Me.tableFORMATOUNICO_ARCHIVO = New FORMATOUNICO_ARCHIVODataTable()
        MyBase.Tables.Add(Me.tableFORMATOUNICO_ARCHIVO)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FORMATOUNICO_FORMATOUNICO_PERSONAL", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_PERSONAL.CodigoColumn})
        Me.tableFORMATOUNICO_PERSONAL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FORMATOUNICO_FORMATOUNICO_VEHICULOS", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn})
        Me.tableFORMATOUNICO_VEHICULOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_PERSONAL.CodigoColumn, Me.tableFORMATOUNICO_PERSONAL.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.CodigoColumn, Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.PersonalPtdaColumn})
        Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn, Me.tableFORMATOUNICO_VEHICULOS.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.CodigoColumn, Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.VehiculoPtdaColumn})
        Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_FORMATOUNICO_FORMATOUNICO_PERSONAL = New Global.System.Data.DataRelation("FK_FORMATOUNICO_FORMATOUNICO_PERSONAL", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_PERSONAL.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_FORMATOUNICO_FORMATOUNICO_PERSONAL)
        Me.relationFK_FORMATOUNICO_FORMATOUNICO_VEHICULOS = New Global.System.Data.DataRelation("FK_FORMATOUNICO_FORMATOUNICO_VEHICULOS", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_FORMATOUNICO_FORMATOUNICO_VEHICULOS)
        Me.relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO = New Global.System.Data.DataRelation("FK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_PERSONAL.CodigoColumn, Me.tableFORMATOUNICO_PERSONAL.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.CodigoColumn, Me.tableFORMATOUNICO_PERSONAL_ARCHIVO.PersonalPtdaColumn}, false)
        Me.Relations.Add(Me.relationFK_FORMATOUNICO_PERSONAL_FORMATOUNICO_PERSONAL_ARCHIVO)
        Me.relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO = New Global.System.Data.DataRelation("FK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_VEHICULOS.CodigoColumn, Me.tableFORMATOUNICO_VEHICULOS.PtdaColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.CodigoColumn, Me.tableFORMATOUNICO_VEHICULO_ARCHIVO.VehiculoPtdaColumn}, false)
        Me.Relations.Add(Me.relationFK_FORMATOUNICO_VEHICULOS_FORMATOUNICO_VEHICULO_ARCHIVO)
        Me.relationFORMATOUNICO_FORMATOUNICO_ARCHIVOS = New Global.System.Data.DataRelation("FORMATOUNICO_FORMATOUNICO_ARCHIVOS", New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableFORMATOUNICO_ARCHIVO.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFORMATOUNICO_FORMATOUNICO_ARCHIVOS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFORMATOUNICO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFORMATOUNICO_PERSONAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFORMATOUNICO_VEHICULOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFORMATOUNICO_PERSONAL_ARCHIVO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFORMATOUNICO_VEHICULO_ARCHIVO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFORMATOUNICO_ARCHIVO() As Boolean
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
        Dim ds As DS_doctoFormatoUnico = New DS_doctoFormatoUnico()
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
