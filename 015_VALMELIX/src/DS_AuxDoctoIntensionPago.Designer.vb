'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_AuxDoctoIntensionPago"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_AuxDoctoIntensionPago
    Inherits Global.System.Data.DataSet
    
    Private tableINCPAGO_IMPRESION As INCPAGO_IMPRESIONDataTable
    
    Private tableINCPAGO_ANEXO_IMPRESION As INCPAGO_ANEXO_IMPRESIONDataTable
    
    Private tableINCPAGO_MCIA_IMPRESION As INCPAGO_MCIA_IMPRESIONDataTable
    
    Private relationFK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION As Global.System.Data.DataRelation
    
    Private relationFK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("INCPAGO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_IMPRESIONDataTable(ds.Tables("INCPAGO_IMPRESION")))
            End If
            If (Not (ds.Tables("INCPAGO_ANEXO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_ANEXO_IMPRESIONDataTable(ds.Tables("INCPAGO_ANEXO_IMPRESION")))
            End If
            If (Not (ds.Tables("INCPAGO_MCIA_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_MCIA_IMPRESIONDataTable(ds.Tables("INCPAGO_MCIA_IMPRESION")))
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
    Public ReadOnly Property INCPAGO_IMPRESION() As INCPAGO_IMPRESIONDataTable
        Get
            Return Me.tableINCPAGO_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INCPAGO_ANEXO_IMPRESION() As INCPAGO_ANEXO_IMPRESIONDataTable
        Get
            Return Me.tableINCPAGO_ANEXO_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INCPAGO_MCIA_IMPRESION() As INCPAGO_MCIA_IMPRESIONDataTable
        Get
            Return Me.tableINCPAGO_MCIA_IMPRESION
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
        Dim cln As DS_AuxDoctoIntensionPago = CType(MyBase.Clone,DS_AuxDoctoIntensionPago)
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
            If (Not (ds.Tables("INCPAGO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_IMPRESIONDataTable(ds.Tables("INCPAGO_IMPRESION")))
            End If
            If (Not (ds.Tables("INCPAGO_ANEXO_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_ANEXO_IMPRESIONDataTable(ds.Tables("INCPAGO_ANEXO_IMPRESION")))
            End If
            If (Not (ds.Tables("INCPAGO_MCIA_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_MCIA_IMPRESIONDataTable(ds.Tables("INCPAGO_MCIA_IMPRESION")))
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
        Me.tableINCPAGO_IMPRESION = CType(MyBase.Tables("INCPAGO_IMPRESION"),INCPAGO_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCPAGO_IMPRESION) Is Nothing) Then
                Me.tableINCPAGO_IMPRESION.InitVars
            End If
        End If
        Me.tableINCPAGO_ANEXO_IMPRESION = CType(MyBase.Tables("INCPAGO_ANEXO_IMPRESION"),INCPAGO_ANEXO_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCPAGO_ANEXO_IMPRESION) Is Nothing) Then
                Me.tableINCPAGO_ANEXO_IMPRESION.InitVars
            End If
        End If
        Me.tableINCPAGO_MCIA_IMPRESION = CType(MyBase.Tables("INCPAGO_MCIA_IMPRESION"),INCPAGO_MCIA_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCPAGO_MCIA_IMPRESION) Is Nothing) Then
                Me.tableINCPAGO_MCIA_IMPRESION.InitVars
            End If
        End If
        Me.relationFK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION = Me.Relations("FK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION")
        Me.relationFK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION = Me.Relations("FK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_AuxDoctoIntensionPago"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_AuxDoctoIntensionPago.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableINCPAGO_IMPRESION = New INCPAGO_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableINCPAGO_IMPRESION)
        Me.tableINCPAGO_ANEXO_IMPRESION = New INCPAGO_ANEXO_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableINCPAGO_ANEXO_IMPRESION)
        Me.tableINCPAGO_MCIA_IMPRESION = New INCPAGO_MCIA_IMPRESIONDataTable()
        MyBase.Tables.Add(Me.tableINCPAGO_MCIA_IMPRESION)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION", New Global.System.Data.DataColumn() {Me.tableINCPAGO_IMPRESION.IDPagoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_ANEXO_IMPRESION.IDPagoColumn})
        Me.tableINCPAGO_ANEXO_IMPRESION.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION", New Global.System.Data.DataColumn() {Me.tableINCPAGO_IMPRESION.IDPagoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_MCIA_IMPRESION.IDPagoColumn})
        Me.tableINCPAGO_MCIA_IMPRESION.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION = New Global.System.Data.DataRelation("FK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION", New Global.System.Data.DataColumn() {Me.tableINCPAGO_IMPRESION.IDPagoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_ANEXO_IMPRESION.IDPagoColumn}, false)
        Me.Relations.Add(Me.relationFK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION)
        Me.relationFK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION = New Global.System.Data.DataRelation("FK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION", New Global.System.Data.DataColumn() {Me.tableINCPAGO_IMPRESION.IDPagoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_MCIA_IMPRESION.IDPagoColumn}, false)
        Me.Relations.Add(Me.relationFK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCPAGO_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCPAGO_ANEXO_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCPAGO_MCIA_IMPRESION() As Boolean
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
        Dim ds As DS_AuxDoctoIntensionPago = New DS_AuxDoctoIntensionPago()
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
    
    Public Delegate Sub INCPAGO_IMPRESIONRowChangeEventHandler(ByVal sender As Object, ByVal e As INCPAGO_IMPRESIONRowChangeEvent)
    
    Public Delegate Sub INCPAGO_ANEXO_IMPRESIONRowChangeEventHandler(ByVal sender As Object, ByVal e As INCPAGO_ANEXO_IMPRESIONRowChangeEvent)
    
    Public Delegate Sub INCPAGO_MCIA_IMPRESIONRowChangeEventHandler(ByVal sender As Object, ByVal e As INCPAGO_MCIA_IMPRESIONRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class INCPAGO_IMPRESIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDPago As Global.System.Data.DataColumn
        
        Private columnTipoDeServicio As Global.System.Data.DataColumn
        
        Private columnNaviero As Global.System.Data.DataColumn
        
        Private columnAduanal As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnRfcCliente As Global.System.Data.DataColumn
        
        Private columnFechaVigencia As Global.System.Data.DataColumn
        
        Private columnReferenciaBancaria As Global.System.Data.DataColumn
        
        Private columnNeto As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnInteres As Global.System.Data.DataColumn
        
        Private columnSubtotal As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnComentarios As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCPAGO_IMPRESION"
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
        Public ReadOnly Property IDPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeServicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NavieroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaviero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AduanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAduanal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RfcClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfcCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaVigenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVigencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenciaBancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaBancaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InteresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentarios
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INCPAGO_IMPRESIONRow
            Get
                Return CType(Me.Rows(index),INCPAGO_IMPRESIONRow)
            End Get
        End Property
        
        Public Event INCPAGO_IMPRESIONRowChanging As INCPAGO_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_IMPRESIONRowChanged As INCPAGO_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_IMPRESIONRowDeleting As INCPAGO_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_IMPRESIONRowDeleted As INCPAGO_IMPRESIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINCPAGO_IMPRESIONRow(ByVal row As INCPAGO_IMPRESIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINCPAGO_IMPRESIONRow( _
                    ByVal IDPago As String,  _
                    ByVal TipoDeServicio As String,  _
                    ByVal Naviero As String,  _
                    ByVal Aduanal As String,  _
                    ByVal NombreCliente As String,  _
                    ByVal RfcCliente As String,  _
                    ByVal FechaVigencia As String,  _
                    ByVal ReferenciaBancaria As String,  _
                    ByVal Neto As String,  _
                    ByVal Descuento As String,  _
                    ByVal Interes As String,  _
                    ByVal Subtotal As String,  _
                    ByVal Iva As String,  _
                    ByVal Total As String,  _
                    ByVal Comentarios As String) As INCPAGO_IMPRESIONRow
            Dim rowINCPAGO_IMPRESIONRow As INCPAGO_IMPRESIONRow = CType(Me.NewRow,INCPAGO_IMPRESIONRow)
            Dim columnValuesArray() As Object = New Object() {IDPago, TipoDeServicio, Naviero, Aduanal, NombreCliente, RfcCliente, FechaVigencia, ReferenciaBancaria, Neto, Descuento, Interes, Subtotal, Iva, Total, Comentarios}
            rowINCPAGO_IMPRESIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINCPAGO_IMPRESIONRow)
            Return rowINCPAGO_IMPRESIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INCPAGO_IMPRESIONDataTable = CType(MyBase.Clone,INCPAGO_IMPRESIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INCPAGO_IMPRESIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDPago = MyBase.Columns("IDPago")
            Me.columnTipoDeServicio = MyBase.Columns("TipoDeServicio")
            Me.columnNaviero = MyBase.Columns("Naviero")
            Me.columnAduanal = MyBase.Columns("Aduanal")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnRfcCliente = MyBase.Columns("RfcCliente")
            Me.columnFechaVigencia = MyBase.Columns("FechaVigencia")
            Me.columnReferenciaBancaria = MyBase.Columns("ReferenciaBancaria")
            Me.columnNeto = MyBase.Columns("Neto")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnInteres = MyBase.Columns("Interes")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnComentarios = MyBase.Columns("Comentarios")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDPago = New Global.System.Data.DataColumn("IDPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPago)
            Me.columnTipoDeServicio = New Global.System.Data.DataColumn("TipoDeServicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeServicio)
            Me.columnNaviero = New Global.System.Data.DataColumn("Naviero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaviero)
            Me.columnAduanal = New Global.System.Data.DataColumn("Aduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAduanal)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnRfcCliente = New Global.System.Data.DataColumn("RfcCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfcCliente)
            Me.columnFechaVigencia = New Global.System.Data.DataColumn("FechaVigencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVigencia)
            Me.columnReferenciaBancaria = New Global.System.Data.DataColumn("ReferenciaBancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaBancaria)
            Me.columnNeto = New Global.System.Data.DataColumn("Neto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeto)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnInteres = New Global.System.Data.DataColumn("Interes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInteres)
            Me.columnSubtotal = New Global.System.Data.DataColumn("Subtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotal)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnComentarios = New Global.System.Data.DataColumn("Comentarios", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentarios)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDPago}, false))
            Me.columnIDPago.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINCPAGO_IMPRESIONRow() As INCPAGO_IMPRESIONRow
            Return CType(Me.NewRow,INCPAGO_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCPAGO_IMPRESIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCPAGO_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.INCPAGO_IMPRESIONRowChangedEvent) Is Nothing) Then
                RaiseEvent INCPAGO_IMPRESIONRowChanged(Me, New INCPAGO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.INCPAGO_IMPRESIONRowChangingEvent) Is Nothing) Then
                RaiseEvent INCPAGO_IMPRESIONRowChanging(Me, New INCPAGO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.INCPAGO_IMPRESIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent INCPAGO_IMPRESIONRowDeleted(Me, New INCPAGO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.INCPAGO_IMPRESIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent INCPAGO_IMPRESIONRowDeleting(Me, New INCPAGO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINCPAGO_IMPRESIONRow(ByVal row As INCPAGO_IMPRESIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_AuxDoctoIntensionPago = New DS_AuxDoctoIntensionPago()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "INCPAGO_IMPRESIONDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class INCPAGO_ANEXO_IMPRESIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDPago As Global.System.Data.DataColumn
        
        Private columnIDARCHIVO As Global.System.Data.DataColumn
        
        Private columnNOMBREARCHIVO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnARCHIVOBINARIO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCPAGO_ANEXO_IMPRESION"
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
        Public ReadOnly Property IDPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDARCHIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDARCHIVO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBREARCHIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBREARCHIVO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHIVOBINARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHIVOBINARIO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INCPAGO_ANEXO_IMPRESIONRow
            Get
                Return CType(Me.Rows(index),INCPAGO_ANEXO_IMPRESIONRow)
            End Get
        End Property
        
        Public Event INCPAGO_ANEXO_IMPRESIONRowChanging As INCPAGO_ANEXO_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_ANEXO_IMPRESIONRowChanged As INCPAGO_ANEXO_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_ANEXO_IMPRESIONRowDeleting As INCPAGO_ANEXO_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_ANEXO_IMPRESIONRowDeleted As INCPAGO_ANEXO_IMPRESIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINCPAGO_ANEXO_IMPRESIONRow(ByVal row As INCPAGO_ANEXO_IMPRESIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINCPAGO_ANEXO_IMPRESIONRow( _
                    ByVal parentINCPAGO_IMPRESIONRowByFK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION As INCPAGO_IMPRESIONRow,  _
                    ByVal IDARCHIVO As String,  _
                    ByVal NOMBREARCHIVO As String,  _
                    ByVal DESCRIPCION As String,  _
                    ByVal ARCHIVOBINARIO() As Byte) As INCPAGO_ANEXO_IMPRESIONRow
            Dim rowINCPAGO_ANEXO_IMPRESIONRow As INCPAGO_ANEXO_IMPRESIONRow = CType(Me.NewRow,INCPAGO_ANEXO_IMPRESIONRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDARCHIVO, NOMBREARCHIVO, DESCRIPCION, ARCHIVOBINARIO}
            If (Not (parentINCPAGO_IMPRESIONRowByFK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION) Is Nothing) Then
                columnValuesArray(0) = parentINCPAGO_IMPRESIONRowByFK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRESION(0)
            End If
            rowINCPAGO_ANEXO_IMPRESIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINCPAGO_ANEXO_IMPRESIONRow)
            Return rowINCPAGO_ANEXO_IMPRESIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INCPAGO_ANEXO_IMPRESIONDataTable = CType(MyBase.Clone,INCPAGO_ANEXO_IMPRESIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INCPAGO_ANEXO_IMPRESIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDPago = MyBase.Columns("IDPago")
            Me.columnIDARCHIVO = MyBase.Columns("IDARCHIVO")
            Me.columnNOMBREARCHIVO = MyBase.Columns("NOMBREARCHIVO")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnARCHIVOBINARIO = MyBase.Columns("ARCHIVOBINARIO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDPago = New Global.System.Data.DataColumn("IDPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPago)
            Me.columnIDARCHIVO = New Global.System.Data.DataColumn("IDARCHIVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDARCHIVO)
            Me.columnNOMBREARCHIVO = New Global.System.Data.DataColumn("NOMBREARCHIVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBREARCHIVO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnARCHIVOBINARIO = New Global.System.Data.DataColumn("ARCHIVOBINARIO", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHIVOBINARIO)
            Me.columnIDPago.Caption = "CODIGO"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINCPAGO_ANEXO_IMPRESIONRow() As INCPAGO_ANEXO_IMPRESIONRow
            Return CType(Me.NewRow,INCPAGO_ANEXO_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCPAGO_ANEXO_IMPRESIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCPAGO_ANEXO_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.INCPAGO_ANEXO_IMPRESIONRowChangedEvent) Is Nothing) Then
                RaiseEvent INCPAGO_ANEXO_IMPRESIONRowChanged(Me, New INCPAGO_ANEXO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_ANEXO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.INCPAGO_ANEXO_IMPRESIONRowChangingEvent) Is Nothing) Then
                RaiseEvent INCPAGO_ANEXO_IMPRESIONRowChanging(Me, New INCPAGO_ANEXO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_ANEXO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.INCPAGO_ANEXO_IMPRESIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent INCPAGO_ANEXO_IMPRESIONRowDeleted(Me, New INCPAGO_ANEXO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_ANEXO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.INCPAGO_ANEXO_IMPRESIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent INCPAGO_ANEXO_IMPRESIONRowDeleting(Me, New INCPAGO_ANEXO_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_ANEXO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINCPAGO_ANEXO_IMPRESIONRow(ByVal row As INCPAGO_ANEXO_IMPRESIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_AuxDoctoIntensionPago = New DS_AuxDoctoIntensionPago()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "INCPAGO_ANEXO_IMPRESIONDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class INCPAGO_MCIA_IMPRESIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDPago As Global.System.Data.DataColumn
        
        Private columnvid As Global.System.Data.DataColumn
        
        Private columnbuque As Global.System.Data.DataColumn
        
        Private columnnombre_buque As Global.System.Data.DataColumn
        
        Private columntipo_maniobra As Global.System.Data.DataColumn
        
        Private columnpuerto As Global.System.Data.DataColumn
        
        Private columnid_mcia As Global.System.Data.DataColumn
        
        Private columnptda_mcia As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnpeso As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columnFactura As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCPAGO_MCIA_IMPRESION"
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
        Public ReadOnly Property IDPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property buqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombre_buqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre_buque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipo_maniobraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_maniobra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property puertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpuerto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_mciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptda_mciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptda_mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpeso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INCPAGO_MCIA_IMPRESIONRow
            Get
                Return CType(Me.Rows(index),INCPAGO_MCIA_IMPRESIONRow)
            End Get
        End Property
        
        Public Event INCPAGO_MCIA_IMPRESIONRowChanging As INCPAGO_MCIA_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_MCIA_IMPRESIONRowChanged As INCPAGO_MCIA_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_MCIA_IMPRESIONRowDeleting As INCPAGO_MCIA_IMPRESIONRowChangeEventHandler
        
        Public Event INCPAGO_MCIA_IMPRESIONRowDeleted As INCPAGO_MCIA_IMPRESIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINCPAGO_MCIA_IMPRESIONRow(ByVal row As INCPAGO_MCIA_IMPRESIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINCPAGO_MCIA_IMPRESIONRow( _
                    ByVal parentINCPAGO_IMPRESIONRowByFK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION As INCPAGO_IMPRESIONRow,  _
                    ByVal vid As String,  _
                    ByVal buque As String,  _
                    ByVal nombre_buque As String,  _
                    ByVal tipo_maniobra As String,  _
                    ByVal puerto As String,  _
                    ByVal id_mcia As String,  _
                    ByVal ptda_mcia As String,  _
                    ByVal cantidad As String,  _
                    ByVal peso As String,  _
                    ByVal estado As String,  _
                    ByVal Factura As String) As INCPAGO_MCIA_IMPRESIONRow
            Dim rowINCPAGO_MCIA_IMPRESIONRow As INCPAGO_MCIA_IMPRESIONRow = CType(Me.NewRow,INCPAGO_MCIA_IMPRESIONRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vid, buque, nombre_buque, tipo_maniobra, puerto, id_mcia, ptda_mcia, cantidad, peso, estado, Factura}
            If (Not (parentINCPAGO_IMPRESIONRowByFK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION) Is Nothing) Then
                columnValuesArray(0) = parentINCPAGO_IMPRESIONRowByFK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION(0)
            End If
            rowINCPAGO_MCIA_IMPRESIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINCPAGO_MCIA_IMPRESIONRow)
            Return rowINCPAGO_MCIA_IMPRESIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INCPAGO_MCIA_IMPRESIONDataTable = CType(MyBase.Clone,INCPAGO_MCIA_IMPRESIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INCPAGO_MCIA_IMPRESIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDPago = MyBase.Columns("IDPago")
            Me.columnvid = MyBase.Columns("vid")
            Me.columnbuque = MyBase.Columns("buque")
            Me.columnnombre_buque = MyBase.Columns("nombre_buque")
            Me.columntipo_maniobra = MyBase.Columns("tipo_maniobra")
            Me.columnpuerto = MyBase.Columns("puerto")
            Me.columnid_mcia = MyBase.Columns("id_mcia")
            Me.columnptda_mcia = MyBase.Columns("ptda_mcia")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnpeso = MyBase.Columns("peso")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnFactura = MyBase.Columns("Factura")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDPago = New Global.System.Data.DataColumn("IDPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPago)
            Me.columnvid = New Global.System.Data.DataColumn("vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvid)
            Me.columnbuque = New Global.System.Data.DataColumn("buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuque)
            Me.columnnombre_buque = New Global.System.Data.DataColumn("nombre_buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_buque)
            Me.columntipo_maniobra = New Global.System.Data.DataColumn("tipo_maniobra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_maniobra)
            Me.columnpuerto = New Global.System.Data.DataColumn("puerto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpuerto)
            Me.columnid_mcia = New Global.System.Data.DataColumn("id_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_mcia)
            Me.columnptda_mcia = New Global.System.Data.DataColumn("ptda_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptda_mcia)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnpeso = New Global.System.Data.DataColumn("peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpeso)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnvid.Caption = "Viaje"
            Me.columnbuque.Caption = "ID Buque"
            Me.columnnombre_buque.Caption = "Nombre del Buque"
            Me.columntipo_maniobra.Caption = "Tipo de Maniobra"
            Me.columnpuerto.Caption = "Puerto"
            Me.columnid_mcia.Caption = "Conocimiento o Folio"
            Me.columnptda_mcia.Caption = "PtdaMcia"
            Me.columncantidad.Caption = "Cantidad"
            Me.columnpeso.Caption = "Peso"
            Me.columnestado.Caption = "Estado"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINCPAGO_MCIA_IMPRESIONRow() As INCPAGO_MCIA_IMPRESIONRow
            Return CType(Me.NewRow,INCPAGO_MCIA_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCPAGO_MCIA_IMPRESIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCPAGO_MCIA_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.INCPAGO_MCIA_IMPRESIONRowChangedEvent) Is Nothing) Then
                RaiseEvent INCPAGO_MCIA_IMPRESIONRowChanged(Me, New INCPAGO_MCIA_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_MCIA_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.INCPAGO_MCIA_IMPRESIONRowChangingEvent) Is Nothing) Then
                RaiseEvent INCPAGO_MCIA_IMPRESIONRowChanging(Me, New INCPAGO_MCIA_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_MCIA_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.INCPAGO_MCIA_IMPRESIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent INCPAGO_MCIA_IMPRESIONRowDeleted(Me, New INCPAGO_MCIA_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_MCIA_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.INCPAGO_MCIA_IMPRESIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent INCPAGO_MCIA_IMPRESIONRowDeleting(Me, New INCPAGO_MCIA_IMPRESIONRowChangeEvent(CType(e.Row,INCPAGO_MCIA_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINCPAGO_MCIA_IMPRESIONRow(ByVal row As INCPAGO_MCIA_IMPRESIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_AuxDoctoIntensionPago = New DS_AuxDoctoIntensionPago()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "INCPAGO_MCIA_IMPRESIONDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableINCPAGO_IMPRESION As INCPAGO_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCPAGO_IMPRESION = CType(Me.Table,INCPAGO_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.IDPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDPago' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.IDPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeServicio() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.TipoDeServicioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDeServicio' de la tabla 'INCPAGO_IMPRESION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.TipoDeServicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naviero() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.NavieroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Naviero' de la tabla 'INCPAGO_IMPRESION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.NavieroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.AduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Aduanal' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.AduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCliente' de la tabla 'INCPAGO_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.NombreClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RfcCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.RfcClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RfcCliente' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.RfcClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaVigencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.FechaVigenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaVigencia' de la tabla 'INCPAGO_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.FechaVigenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReferenciaBancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.ReferenciaBancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ReferenciaBancaria' de la tabla 'INCPAGO_IMPRESION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.ReferenciaBancariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Neto() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.NetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Neto' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.NetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuento() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.DescuentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' de la tabla 'INCPAGO_IMPRESION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interes() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.InteresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Interes' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.InteresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.SubtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Subtotal' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iva' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'INCPAGO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comentarios() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_IMPRESION.ComentariosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comentarios' de la tabla 'INCPAGO_IMPRESION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_IMPRESION.ComentariosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPagoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.IDPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPagoNull()
            Me(Me.tableINCPAGO_IMPRESION.IDPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDeServicioNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.TipoDeServicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDeServicioNull()
            Me(Me.tableINCPAGO_IMPRESION.TipoDeServicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavieroNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.NavieroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNavieroNull()
            Me(Me.tableINCPAGO_IMPRESION.NavieroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAduanalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.AduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAduanalNull()
            Me(Me.tableINCPAGO_IMPRESION.AduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreClienteNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.NombreClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreClienteNull()
            Me(Me.tableINCPAGO_IMPRESION.NombreClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRfcClienteNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.RfcClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRfcClienteNull()
            Me(Me.tableINCPAGO_IMPRESION.RfcClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaVigenciaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.FechaVigenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaVigenciaNull()
            Me(Me.tableINCPAGO_IMPRESION.FechaVigenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenciaBancariaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.ReferenciaBancariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenciaBancariaNull()
            Me(Me.tableINCPAGO_IMPRESION.ReferenciaBancariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.NetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetoNull()
            Me(Me.tableINCPAGO_IMPRESION.NetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.DescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoNull()
            Me(Me.tableINCPAGO_IMPRESION.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteresNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.InteresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteresNull()
            Me(Me.tableINCPAGO_IMPRESION.InteresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtotalNull()
            Me(Me.tableINCPAGO_IMPRESION.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaNull()
            Me(Me.tableINCPAGO_IMPRESION.IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableINCPAGO_IMPRESION.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComentariosNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_IMPRESION.ComentariosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComentariosNull()
            Me(Me.tableINCPAGO_IMPRESION.ComentariosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetINCPAGO_MCIA_IMPRESIONRows() As INCPAGO_MCIA_IMPRESIONRow()
            If (Me.Table.ChildRelations("FK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESI"& _ 
                    "ON") Is Nothing) Then
                Return New INCPAGO_MCIA_IMPRESIONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESI"& _ 
                                "ON")),INCPAGO_MCIA_IMPRESIONRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetINCPAGO_ANEXO_IMPRESIONRows() As INCPAGO_ANEXO_IMPRESIONRow()
            If (Me.Table.ChildRelations("FK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRES"& _ 
                    "ION") Is Nothing) Then
                Return New INCPAGO_ANEXO_IMPRESIONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPRES"& _ 
                                "ION")),INCPAGO_ANEXO_IMPRESIONRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_ANEXO_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableINCPAGO_ANEXO_IMPRESION As INCPAGO_ANEXO_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCPAGO_ANEXO_IMPRESION = CType(Me.Table,INCPAGO_ANEXO_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO_IMPRESION.IDPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDPago' de la tabla 'INCPAGO_ANEXO_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO_IMPRESION.IDPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO_IMPRESION.IDARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDARCHIVO' de la tabla 'INCPAGO_ANEXO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO_IMPRESION.IDARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBREARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO_IMPRESION.NOMBREARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBREARCHIVO' de la tabla 'INCPAGO_ANEXO_IMPRESION' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO_IMPRESION.NOMBREARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO_IMPRESION.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'INCPAGO_ANEXO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO_IMPRESION.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHIVOBINARIO() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ARCHIVOBINARIO' de la tabla 'INCPAGO_ANEXO_IMPRESION' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INCPAGO_IMPRESIONRow() As INCPAGO_IMPRESIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_INCPAGO_IMPRE"& _ 
                            "SION_INCPAGO_ANEXO_IMPRESION")),INCPAGO_IMPRESIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_INCPAGO_IMPRESION_INCPAGO_ANEXO_IMPR"& _ 
                        "ESION"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPagoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO_IMPRESION.IDPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPagoNull()
            Me(Me.tableINCPAGO_ANEXO_IMPRESION.IDPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO_IMPRESION.IDARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDARCHIVONull()
            Me(Me.tableINCPAGO_ANEXO_IMPRESION.IDARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBREARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO_IMPRESION.NOMBREARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBREARCHIVONull()
            Me(Me.tableINCPAGO_ANEXO_IMPRESION.NOMBREARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO_IMPRESION.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableINCPAGO_ANEXO_IMPRESION.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHIVOBINARIONull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHIVOBINARIONull()
            Me(Me.tableINCPAGO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_MCIA_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableINCPAGO_MCIA_IMPRESION As INCPAGO_MCIA_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCPAGO_MCIA_IMPRESION = CType(Me.Table,INCPAGO_MCIA_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.IDPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDPago' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.IDPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.vidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.vidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'buque' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre_buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.nombre_buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre_buque' de la tabla 'INCPAGO_MCIA_IMPRESION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.nombre_buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_maniobra' de la tabla 'INCPAGO_MCIA_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.tipo_maniobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property puerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.puertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'puerto' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.puertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.id_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_mcia' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.id_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.ptda_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptda_mcia' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.ptda_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.cantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.pesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'peso' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.pesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA_IMPRESION.FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Factura' de la tabla 'INCPAGO_MCIA_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA_IMPRESION.FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INCPAGO_IMPRESIONRow() As INCPAGO_IMPRESIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION")),INCPAGO_IMPRESIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_INCPAGO_IMPRESION_INCPAGO_MCIA_IMPRESION"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPagoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.IDPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPagoNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.IDPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvidNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.vidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvidNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.vidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbuqueNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbuqueNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnombre_buqueNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.nombre_buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnombre_buqueNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.nombre_buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspuertoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.puertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpuertoNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.puertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mciaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.id_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mciaNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.id_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_mciaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.ptda_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_mciaNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.ptda_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscantidadNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.cantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcantidadNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.cantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspesoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.pesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpesoNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.pesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA_IMPRESION.FacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaNull()
            Me(Me.tableINCPAGO_MCIA_IMPRESION.FacturaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_IMPRESIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INCPAGO_IMPRESIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As INCPAGO_IMPRESIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As INCPAGO_IMPRESIONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_ANEXO_IMPRESIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INCPAGO_ANEXO_IMPRESIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As INCPAGO_ANEXO_IMPRESIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As INCPAGO_ANEXO_IMPRESIONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_MCIA_IMPRESIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INCPAGO_MCIA_IMPRESIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As INCPAGO_MCIA_IMPRESIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As INCPAGO_MCIA_IMPRESIONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
