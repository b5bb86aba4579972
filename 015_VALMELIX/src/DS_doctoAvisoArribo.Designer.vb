'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_doctoAvisoArribo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_doctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Private tableAVISOARRIBO As AVISOARRIBODataTable
    
    Private tableAVISOARRIBO_OP_BUQUE As AVISOARRIBO_OP_BUQUEDataTable
    
    Private tableAVISOARRIBO_MANIOBRISTA As AVISOARRIBO_MANIOBRISTADataTable
    
    Private tableAVISOARRIBO_ANEXO As AVISOARRIBO_ANEXODataTable
    
    Private tableAVISOARRIBO_NAVIERA As AVISOARRIBO_NAVIERADataTable
    
    Private relationFK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE As Global.System.Data.DataRelation
    
    Private relationFK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA As Global.System.Data.DataRelation
    
    Private relationFK_AVISOARRIBO_AVISOARRIBO_ANEXO As Global.System.Data.DataRelation
    
    Private relationFK_AVISOARRIBO_AVISOARRIBO_NAVIERA As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("AVISOARRIBO")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBODataTable(ds.Tables("AVISOARRIBO")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_OP_BUQUE")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_OP_BUQUEDataTable(ds.Tables("AVISOARRIBO_OP_BUQUE")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_MANIOBRISTA")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_MANIOBRISTADataTable(ds.Tables("AVISOARRIBO_MANIOBRISTA")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_ANEXO")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_ANEXODataTable(ds.Tables("AVISOARRIBO_ANEXO")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_NAVIERA")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_NAVIERADataTable(ds.Tables("AVISOARRIBO_NAVIERA")))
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
    Public ReadOnly Property AVISOARRIBO() As AVISOARRIBODataTable
        Get
            Return Me.tableAVISOARRIBO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_OP_BUQUE() As AVISOARRIBO_OP_BUQUEDataTable
        Get
            Return Me.tableAVISOARRIBO_OP_BUQUE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_MANIOBRISTA() As AVISOARRIBO_MANIOBRISTADataTable
        Get
            Return Me.tableAVISOARRIBO_MANIOBRISTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_ANEXO() As AVISOARRIBO_ANEXODataTable
        Get
            Return Me.tableAVISOARRIBO_ANEXO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVISOARRIBO_NAVIERA() As AVISOARRIBO_NAVIERADataTable
        Get
            Return Me.tableAVISOARRIBO_NAVIERA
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
        Dim cln As DS_doctoAvisoArribo = CType(MyBase.Clone,DS_doctoAvisoArribo)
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
            If (Not (ds.Tables("AVISOARRIBO")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBODataTable(ds.Tables("AVISOARRIBO")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_OP_BUQUE")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_OP_BUQUEDataTable(ds.Tables("AVISOARRIBO_OP_BUQUE")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_MANIOBRISTA")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_MANIOBRISTADataTable(ds.Tables("AVISOARRIBO_MANIOBRISTA")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_ANEXO")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_ANEXODataTable(ds.Tables("AVISOARRIBO_ANEXO")))
            End If
            If (Not (ds.Tables("AVISOARRIBO_NAVIERA")) Is Nothing) Then
                MyBase.Tables.Add(New AVISOARRIBO_NAVIERADataTable(ds.Tables("AVISOARRIBO_NAVIERA")))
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
        Me.tableAVISOARRIBO = CType(MyBase.Tables("AVISOARRIBO"),AVISOARRIBODataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO) Is Nothing) Then
                Me.tableAVISOARRIBO.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_OP_BUQUE = CType(MyBase.Tables("AVISOARRIBO_OP_BUQUE"),AVISOARRIBO_OP_BUQUEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_OP_BUQUE) Is Nothing) Then
                Me.tableAVISOARRIBO_OP_BUQUE.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_MANIOBRISTA = CType(MyBase.Tables("AVISOARRIBO_MANIOBRISTA"),AVISOARRIBO_MANIOBRISTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_MANIOBRISTA) Is Nothing) Then
                Me.tableAVISOARRIBO_MANIOBRISTA.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_ANEXO = CType(MyBase.Tables("AVISOARRIBO_ANEXO"),AVISOARRIBO_ANEXODataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_ANEXO) Is Nothing) Then
                Me.tableAVISOARRIBO_ANEXO.InitVars
            End If
        End If
        Me.tableAVISOARRIBO_NAVIERA = CType(MyBase.Tables("AVISOARRIBO_NAVIERA"),AVISOARRIBO_NAVIERADataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVISOARRIBO_NAVIERA) Is Nothing) Then
                Me.tableAVISOARRIBO_NAVIERA.InitVars
            End If
        End If
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE = Me.Relations("FK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE")
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA = Me.Relations("FK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA")
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_ANEXO = Me.Relations("FK_AVISOARRIBO_AVISOARRIBO_ANEXO")
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_NAVIERA = Me.Relations("FK_AVISOARRIBO_AVISOARRIBO_NAVIERA")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_doctoAvisoArribo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_doctoAvisoArribo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAVISOARRIBO = New AVISOARRIBODataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO)
        Me.tableAVISOARRIBO_OP_BUQUE = New AVISOARRIBO_OP_BUQUEDataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_OP_BUQUE)
        Me.tableAVISOARRIBO_MANIOBRISTA = New AVISOARRIBO_MANIOBRISTADataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_MANIOBRISTA)
        Me.tableAVISOARRIBO_ANEXO = New AVISOARRIBO_ANEXODataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_ANEXO)
        Me.tableAVISOARRIBO_NAVIERA = New AVISOARRIBO_NAVIERADataTable()
        MyBase.Tables.Add(Me.tableAVISOARRIBO_NAVIERA)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_OP_BUQUE.CODIGOColumn})
        Me.tableAVISOARRIBO_OP_BUQUE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_MANIOBRISTA.CODIGOColumn})
        Me.tableAVISOARRIBO_MANIOBRISTA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AVISOARRIBO_AVISOARRIBO_ANEXO", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_ANEXO.CODIGOColumn})
        Me.tableAVISOARRIBO_ANEXO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AVISOARRIBO_AVISOARRIBO_NAVIERA", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_NAVIERA.CODIGOColumn})
        Me.tableAVISOARRIBO_NAVIERA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE = New Global.System.Data.DataRelation("FK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_OP_BUQUE.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE)
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA = New Global.System.Data.DataRelation("FK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_MANIOBRISTA.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA)
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_ANEXO = New Global.System.Data.DataRelation("FK_AVISOARRIBO_AVISOARRIBO_ANEXO", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_ANEXO.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVISOARRIBO_AVISOARRIBO_ANEXO)
        Me.relationFK_AVISOARRIBO_AVISOARRIBO_NAVIERA = New Global.System.Data.DataRelation("FK_AVISOARRIBO_AVISOARRIBO_NAVIERA", New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAVISOARRIBO_NAVIERA.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVISOARRIBO_AVISOARRIBO_NAVIERA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_OP_BUQUE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_MANIOBRISTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_ANEXO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_NAVIERA() As Boolean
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
        Dim ds As DS_doctoAvisoArribo = New DS_doctoAvisoArribo()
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AVISOARRIBODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnFECHA_CREACION As Global.System.Data.DataColumn
        
        Private columnEMISOR As Global.System.Data.DataColumn
        
        Private columnVIAJE As Global.System.Data.DataColumn
        
        Private columnIDBUQUE As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnBANDERA As Global.System.Data.DataColumn
        
        Private columnTRB As Global.System.Data.DataColumn
        
        Private columnTRN As Global.System.Data.DataColumn
        
        Private columnESLORA As Global.System.Data.DataColumn
        
        Private columnCALADO As Global.System.Data.DataColumn
        
        Private columnLETRADELLAMADA As Global.System.Data.DataColumn
        
        Private columnMANGA As Global.System.Data.DataColumn
        
        Private columnF_ETA As Global.System.Data.DataColumn
        
        Private columnF_ETF As Global.System.Data.DataColumn
        
        Private columnIDPAISORIGEN As Global.System.Data.DataColumn
        
        Private columnPAISORIGEN As Global.System.Data.DataColumn
        
        Private columnIDPAISDESTINO As Global.System.Data.DataColumn
        
        Private columnPAISDESTINO As Global.System.Data.DataColumn
        
        Private columnIDPUERTOORIGEN As Global.System.Data.DataColumn
        
        Private columnPUERTOORIGEN As Global.System.Data.DataColumn
        
        Private columnIDPUERTODESTINO As Global.System.Data.DataColumn
        
        Private columnPUERTODESTINO As Global.System.Data.DataColumn
        
        Private columnCTEAFACTURAR As Global.System.Data.DataColumn
        
        Private columnIDTIPOCARGAIMPO As Global.System.Data.DataColumn
        
        Private columnIDTIPOCARGAEXPO As Global.System.Data.DataColumn
        
        Private columnTIPOCARGAIMPO As Global.System.Data.DataColumn
        
        Private columnTIPOCARGAEXPO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGAIMPO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGAEXPO As Global.System.Data.DataColumn
        
        Private columnTONESTIMADAIMPO As Global.System.Data.DataColumn
        
        Private columnTONESTIMADAEXPO As Global.System.Data.DataColumn
        
        Private columnDESGPREVIMPO As Global.System.Data.DataColumn
        
        Private columnCARGPREVEXPO As Global.System.Data.DataColumn
        
        Private columnMMSI As Global.System.Data.DataColumn
        
        Private columnIDEMPREMOLCADOR As Global.System.Data.DataColumn
        
        Private columnIDEMPPILOTO As Global.System.Data.DataColumn
        
        Private columnNOMBREREMOLCADOR As Global.System.Data.DataColumn
        
        Private columnNOMBREPILOTO As Global.System.Data.DataColumn
        
        Private columnIDTIPOCARGACABENT As Global.System.Data.DataColumn
        
        Private columnIDTIPOCARGACABSAL As Global.System.Data.DataColumn
        
        Private columnTIPOCARGACABENT As Global.System.Data.DataColumn
        
        Private columnTIPOCARGACABSAL As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGACABENT As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGACABSAL As Global.System.Data.DataColumn
        
        Private columnTONESTIMADACABENT As Global.System.Data.DataColumn
        
        Private columnTONESTIMADACABSAL As Global.System.Data.DataColumn
        
        Private columnDESGPREVCABENT As Global.System.Data.DataColumn
        
        Private columnCARGPREVCABSAL As Global.System.Data.DataColumn
        
        Private columnOBSERVACIONES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AVISOARRIBO"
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
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHA_CREACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_CREACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMISORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMISOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANDERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANDERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESLORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESLORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CALADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALADO
            End Get
        End Property
        
        Public Event AVISOARRIBORowChanging As AVISOARRIBORowChangeEventHandler
        
        Public Event AVISOARRIBORowChanged As AVISOARRIBORowChangeEventHandler
        
        Public Event AVISOARRIBORowDeleting As AVISOARRIBORowChangeEventHandler
        
        Public Event AVISOARRIBORowDeleted As AVISOARRIBORowChangeEventHandler
        
    End Class
    
End Class
