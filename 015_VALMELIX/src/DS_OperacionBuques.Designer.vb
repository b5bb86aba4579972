'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_OperacionBuques"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_OperacionBuques
    Inherits Global.System.Data.DataSet
    
    Private tableENCBUQUES As ENCBUQUESDataTable
    
    Private tableDETGRAL As DETGRALDataTable
    
    Private tableDETCONT As DETCONTDataTable
    
    Private tableDETVEHICULOS As DETVEHICULOSDataTable
    
    Private tableTIEMPO As TIEMPODataTable
    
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
            If (Not (ds.Tables("ENCBUQUES")) Is Nothing) Then
                MyBase.Tables.Add(New ENCBUQUESDataTable(ds.Tables("ENCBUQUES")))
            End If
            If (Not (ds.Tables("DETGRAL")) Is Nothing) Then
                MyBase.Tables.Add(New DETGRALDataTable(ds.Tables("DETGRAL")))
            End If
            If (Not (ds.Tables("DETCONT")) Is Nothing) Then
                MyBase.Tables.Add(New DETCONTDataTable(ds.Tables("DETCONT")))
            End If
            If (Not (ds.Tables("DETVEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New DETVEHICULOSDataTable(ds.Tables("DETVEHICULOS")))
            End If
            If (Not (ds.Tables("TIEMPO")) Is Nothing) Then
                MyBase.Tables.Add(New TIEMPODataTable(ds.Tables("TIEMPO")))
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
    Public ReadOnly Property ENCBUQUES() As ENCBUQUESDataTable
        Get
            Return Me.tableENCBUQUES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DETGRAL() As DETGRALDataTable
        Get
            Return Me.tableDETGRAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DETCONT() As DETCONTDataTable
        Get
            Return Me.tableDETCONT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DETVEHICULOS() As DETVEHICULOSDataTable
        Get
            Return Me.tableDETVEHICULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIEMPO() As TIEMPODataTable
        Get
            Return Me.tableTIEMPO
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
        Dim cln As DS_OperacionBuques = CType(MyBase.Clone,DS_OperacionBuques)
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
            If (Not (ds.Tables("ENCBUQUES")) Is Nothing) Then
                MyBase.Tables.Add(New ENCBUQUESDataTable(ds.Tables("ENCBUQUES")))
            End If
            If (Not (ds.Tables("DETGRAL")) Is Nothing) Then
                MyBase.Tables.Add(New DETGRALDataTable(ds.Tables("DETGRAL")))
            End If
            If (Not (ds.Tables("DETCONT")) Is Nothing) Then
                MyBase.Tables.Add(New DETCONTDataTable(ds.Tables("DETCONT")))
            End If
            If (Not (ds.Tables("DETVEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New DETVEHICULOSDataTable(ds.Tables("DETVEHICULOS")))
            End If
            If (Not (ds.Tables("TIEMPO")) Is Nothing) Then
                MyBase.Tables.Add(New TIEMPODataTable(ds.Tables("TIEMPO")))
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
        Me.tableENCBUQUES = CType(MyBase.Tables("ENCBUQUES"),ENCBUQUESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENCBUQUES) Is Nothing) Then
                Me.tableENCBUQUES.InitVars
            End If
        End If
        Me.tableDETGRAL = CType(MyBase.Tables("DETGRAL"),DETGRALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDETGRAL) Is Nothing) Then
                Me.tableDETGRAL.InitVars
            End If
        End If
        Me.tableDETCONT = CType(MyBase.Tables("DETCONT"),DETCONTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDETCONT) Is Nothing) Then
                Me.tableDETCONT.InitVars
            End If
        End If
        Me.tableDETVEHICULOS = CType(MyBase.Tables("DETVEHICULOS"),DETVEHICULOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDETVEHICULOS) Is Nothing) Then
                Me.tableDETVEHICULOS.InitVars
            End If
        End If
        Me.tableTIEMPO = CType(MyBase.Tables("TIEMPO"),TIEMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIEMPO) Is Nothing) Then
                Me.tableTIEMPO.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_OperacionBuques"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_OperacionBuques.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableENCBUQUES = New ENCBUQUESDataTable()
        MyBase.Tables.Add(Me.tableENCBUQUES)
        Me.tableDETGRAL = New DETGRALDataTable()
        MyBase.Tables.Add(Me.tableDETGRAL)
        Me.tableDETCONT = New DETCONTDataTable()
        MyBase.Tables.Add(Me.tableDETCONT)
        Me.tableDETVEHICULOS = New DETVEHICULOSDataTable()
        MyBase.Tables.Add(Me.tableDETVEHICULOS)
        Me.tableTIEMPO = New TIEMPODataTable()
        MyBase.Tables.Add(Me.tableTIEMPO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeENCBUQUES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDETGRAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDETCONT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDETVEHICULOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTIEMPO() As Boolean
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
        Dim ds As DS_OperacionBuques = New DS_OperacionBuques()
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
    
    Public Delegate Sub ENCBUQUESRowChangeEventHandler(ByVal sender As Object, ByVal e As ENCBUQUESRowChangeEvent)
    
    Public Delegate Sub DETGRALRowChangeEventHandler(ByVal sender As Object, ByVal e As DETGRALRowChangeEvent)
    
    Public Delegate Sub DETCONTRowChangeEventHandler(ByVal sender As Object, ByVal e As DETCONTRowChangeEvent)
    
    Public Delegate Sub DETVEHICULOSRowChangeEventHandler(ByVal sender As Object, ByVal e As DETVEHICULOSRowChangeEvent)
    
    Public Delegate Sub TIEMPORowChangeEventHandler(ByVal sender As Object, ByVal e As TIEMPORowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ENCBUQUESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDBUQUE As Global.System.Data.DataColumn
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnTRAFICO As Global.System.Data.DataColumn
        
        Private columnNAVIERA As Global.System.Data.DataColumn
        
        Private columnMANIOBRISTA As Global.System.Data.DataColumn
        
        Private columnMUELLE As Global.System.Data.DataColumn
        
        Private columnINICIOOP As Global.System.Data.DataColumn
        
        Private columnFINOP As Global.System.Data.DataColumn
        
        Private columnTRANSACCION As Global.System.Data.DataColumn
        
        Private columnNOMMANIOBRISTA As Global.System.Data.DataColumn
        
        Private columnNOMMUELLE As Global.System.Data.DataColumn
        
        Private columnNOMBUQUE As Global.System.Data.DataColumn
        
        Private columnNOMNAVIERA As Global.System.Data.DataColumn
        
        Private columnIDENCABEZADO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ENCBUQUES"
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
        Public ReadOnly Property NIDBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAFICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAFICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANIOBRISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INICIOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINICIOOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSACCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSACCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMMANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMMANIOBRISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMMUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMNAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDENCABEZADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDENCABEZADO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ENCBUQUESRow
            Get
                Return CType(Me.Rows(index),ENCBUQUESRow)
            End Get
        End Property
        
        Public Event ENCBUQUESRowChanging As ENCBUQUESRowChangeEventHandler
        
        Public Event ENCBUQUESRowChanged As ENCBUQUESRowChangeEventHandler
        
        Public Event ENCBUQUESRowDeleting As ENCBUQUESRowChangeEventHandler
        
        Public Event ENCBUQUESRowDeleted As ENCBUQUESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddENCBUQUESRow(ByVal row As ENCBUQUESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddENCBUQUESRow( _
                    ByVal VID As Decimal,  _
                    ByVal TRAFICO As String,  _
                    ByVal NAVIERA As Decimal,  _
                    ByVal MANIOBRISTA As Decimal,  _
                    ByVal MUELLE As Decimal,  _
                    ByVal INICIOOP As Date,  _
                    ByVal FINOP As Date,  _
                    ByVal TRANSACCION As String,  _
                    ByVal NOMMANIOBRISTA As String,  _
                    ByVal NOMMUELLE As String,  _
                    ByVal NOMBUQUE As String,  _
                    ByVal NOMNAVIERA As String,  _
                    ByVal IDENCABEZADO As String) As ENCBUQUESRow
            Dim rowENCBUQUESRow As ENCBUQUESRow = CType(Me.NewRow,ENCBUQUESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, VID, TRAFICO, NAVIERA, MANIOBRISTA, MUELLE, INICIOOP, FINOP, TRANSACCION, NOMMANIOBRISTA, NOMMUELLE, NOMBUQUE, NOMNAVIERA, IDENCABEZADO}
            rowENCBUQUESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowENCBUQUESRow)
            Return rowENCBUQUESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ENCBUQUESDataTable = CType(MyBase.Clone,ENCBUQUESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ENCBUQUESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDBUQUE = MyBase.Columns("NIDBUQUE")
            Me.columnVID = MyBase.Columns("VID")
            Me.columnTRAFICO = MyBase.Columns("TRAFICO")
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
            Me.columnMANIOBRISTA = MyBase.Columns("MANIOBRISTA")
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnINICIOOP = MyBase.Columns("INICIOOP")
            Me.columnFINOP = MyBase.Columns("FINOP")
            Me.columnTRANSACCION = MyBase.Columns("TRANSACCION")
            Me.columnNOMMANIOBRISTA = MyBase.Columns("NOMMANIOBRISTA")
            Me.columnNOMMUELLE = MyBase.Columns("NOMMUELLE")
            Me.columnNOMBUQUE = MyBase.Columns("NOMBUQUE")
            Me.columnNOMNAVIERA = MyBase.Columns("NOMNAVIERA")
            Me.columnIDENCABEZADO = MyBase.Columns("IDENCABEZADO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDBUQUE = New Global.System.Data.DataColumn("NIDBUQUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDBUQUE)
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnTRAFICO = New Global.System.Data.DataColumn("TRAFICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAFICO)
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
            Me.columnMANIOBRISTA = New Global.System.Data.DataColumn("MANIOBRISTA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANIOBRISTA)
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnINICIOOP = New Global.System.Data.DataColumn("INICIOOP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINICIOOP)
            Me.columnFINOP = New Global.System.Data.DataColumn("FINOP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINOP)
            Me.columnTRANSACCION = New Global.System.Data.DataColumn("TRANSACCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSACCION)
            Me.columnNOMMANIOBRISTA = New Global.System.Data.DataColumn("NOMMANIOBRISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMMANIOBRISTA)
            Me.columnNOMMUELLE = New Global.System.Data.DataColumn("NOMMUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMMUELLE)
            Me.columnNOMBUQUE = New Global.System.Data.DataColumn("NOMBUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBUQUE)
            Me.columnNOMNAVIERA = New Global.System.Data.DataColumn("NOMNAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMNAVIERA)
            Me.columnIDENCABEZADO = New Global.System.Data.DataColumn("IDENCABEZADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDENCABEZADO)
            Me.columnNIDBUQUE.AutoIncrement = true
            Me.columnNIDBUQUE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewENCBUQUESRow() As ENCBUQUESRow
            Return CType(Me.NewRow,ENCBUQUESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ENCBUQUESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ENCBUQUESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ENCBUQUESRowChangedEvent) Is Nothing) Then
                RaiseEvent ENCBUQUESRowChanged(Me, New ENCBUQUESRowChangeEvent(CType(e.Row,ENCBUQUESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ENCBUQUESRowChangingEvent) Is Nothing) Then
                RaiseEvent ENCBUQUESRowChanging(Me, New ENCBUQUESRowChangeEvent(CType(e.Row,ENCBUQUESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ENCBUQUESRowDeletedEvent) Is Nothing) Then
                RaiseEvent ENCBUQUESRowDeleted(Me, New ENCBUQUESRowChangeEvent(CType(e.Row,ENCBUQUESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ENCBUQUESRowDeletingEvent) Is Nothing) Then
                RaiseEvent ENCBUQUESRowDeleting(Me, New ENCBUQUESRowChangeEvent(CType(e.Row,ENCBUQUESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveENCBUQUESRow(ByVal row As ENCBUQUESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_OperacionBuques = New DS_OperacionBuques()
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
            attribute2.FixedValue = "ENCBUQUESDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DETGRALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDBUQUE As Global.System.Data.DataColumn
        
        Private columnCVEPRODUCTO As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnEMBALAJE As Global.System.Data.DataColumn
        
        Private columnTONELADAS As Global.System.Data.DataColumn
        
        Private columnCVEEQUIPO As Global.System.Data.DataColumn
        
        Private columnCANTIDADEQ As Global.System.Data.DataColumn
        
        Private columnVIA As Global.System.Data.DataColumn
        
        Private columnNOMPRODUCTO As Global.System.Data.DataColumn
        
        Private columnNOMEMBALAJE As Global.System.Data.DataColumn
        
        Private columnNOMEQUIPO As Global.System.Data.DataColumn
        
        Private columnNOMVIA As Global.System.Data.DataColumn
        
        Private columnIDENCABEZADO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DETGRAL"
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
        Public ReadOnly Property NIDBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVEPRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVEPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBALAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVEEQUIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVEEQUIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDADEQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMPRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMEMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMEMBALAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMEQUIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMEQUIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMVIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMVIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDENCABEZADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDENCABEZADO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DETGRALRow
            Get
                Return CType(Me.Rows(index),DETGRALRow)
            End Get
        End Property
        
        Public Event DETGRALRowChanging As DETGRALRowChangeEventHandler
        
        Public Event DETGRALRowChanged As DETGRALRowChangeEventHandler
        
        Public Event DETGRALRowDeleting As DETGRALRowChangeEventHandler
        
        Public Event DETGRALRowDeleted As DETGRALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDETGRALRow(ByVal row As DETGRALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDETGRALRow( _
                    ByVal NIDBUQUE As Decimal,  _
                    ByVal CVEPRODUCTO As Decimal,  _
                    ByVal CANTIDAD As Decimal,  _
                    ByVal EMBALAJE As Decimal,  _
                    ByVal TONELADAS As Double,  _
                    ByVal CVEEQUIPO As Decimal,  _
                    ByVal CANTIDADEQ As Decimal,  _
                    ByVal VIA As String,  _
                    ByVal NOMPRODUCTO As String,  _
                    ByVal NOMEMBALAJE As String,  _
                    ByVal NOMEQUIPO As String,  _
                    ByVal NOMVIA As String,  _
                    ByVal IDENCABEZADO As Decimal) As DETGRALRow
            Dim rowDETGRALRow As DETGRALRow = CType(Me.NewRow,DETGRALRow)
            Dim columnValuesArray() As Object = New Object() {NIDBUQUE, CVEPRODUCTO, CANTIDAD, EMBALAJE, TONELADAS, CVEEQUIPO, CANTIDADEQ, VIA, NOMPRODUCTO, NOMEMBALAJE, NOMEQUIPO, NOMVIA, IDENCABEZADO}
            rowDETGRALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDETGRALRow)
            Return rowDETGRALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DETGRALDataTable = CType(MyBase.Clone,DETGRALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DETGRALDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDBUQUE = MyBase.Columns("NIDBUQUE")
            Me.columnCVEPRODUCTO = MyBase.Columns("CVEPRODUCTO")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnEMBALAJE = MyBase.Columns("EMBALAJE")
            Me.columnTONELADAS = MyBase.Columns("TONELADAS")
            Me.columnCVEEQUIPO = MyBase.Columns("CVEEQUIPO")
            Me.columnCANTIDADEQ = MyBase.Columns("CANTIDADEQ")
            Me.columnVIA = MyBase.Columns("VIA")
            Me.columnNOMPRODUCTO = MyBase.Columns("NOMPRODUCTO")
            Me.columnNOMEMBALAJE = MyBase.Columns("NOMEMBALAJE")
            Me.columnNOMEQUIPO = MyBase.Columns("NOMEQUIPO")
            Me.columnNOMVIA = MyBase.Columns("NOMVIA")
            Me.columnIDENCABEZADO = MyBase.Columns("IDENCABEZADO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDBUQUE = New Global.System.Data.DataColumn("NIDBUQUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDBUQUE)
            Me.columnCVEPRODUCTO = New Global.System.Data.DataColumn("CVEPRODUCTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVEPRODUCTO)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnEMBALAJE = New Global.System.Data.DataColumn("EMBALAJE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBALAJE)
            Me.columnTONELADAS = New Global.System.Data.DataColumn("TONELADAS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONELADAS)
            Me.columnCVEEQUIPO = New Global.System.Data.DataColumn("CVEEQUIPO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVEEQUIPO)
            Me.columnCANTIDADEQ = New Global.System.Data.DataColumn("CANTIDADEQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDADEQ)
            Me.columnVIA = New Global.System.Data.DataColumn("VIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIA)
            Me.columnNOMPRODUCTO = New Global.System.Data.DataColumn("NOMPRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMPRODUCTO)
            Me.columnNOMEMBALAJE = New Global.System.Data.DataColumn("NOMEMBALAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMEMBALAJE)
            Me.columnNOMEQUIPO = New Global.System.Data.DataColumn("NOMEQUIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMEQUIPO)
            Me.columnNOMVIA = New Global.System.Data.DataColumn("NOMVIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMVIA)
            Me.columnIDENCABEZADO = New Global.System.Data.DataColumn("IDENCABEZADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDENCABEZADO)
            Me.columnNIDBUQUE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDETGRALRow() As DETGRALRow
            Return CType(Me.NewRow,DETGRALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DETGRALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DETGRALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DETGRALRowChangedEvent) Is Nothing) Then
                RaiseEvent DETGRALRowChanged(Me, New DETGRALRowChangeEvent(CType(e.Row,DETGRALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DETGRALRowChangingEvent) Is Nothing) Then
                RaiseEvent DETGRALRowChanging(Me, New DETGRALRowChangeEvent(CType(e.Row,DETGRALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DETGRALRowDeletedEvent) Is Nothing) Then
                RaiseEvent DETGRALRowDeleted(Me, New DETGRALRowChangeEvent(CType(e.Row,DETGRALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DETGRALRowDeletingEvent) Is Nothing) Then
                RaiseEvent DETGRALRowDeleting(Me, New DETGRALRowChangeEvent(CType(e.Row,DETGRALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDETGRALRow(ByVal row As DETGRALRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_OperacionBuques = New DS_OperacionBuques()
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
            attribute2.FixedValue = "DETGRALDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DETCONTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDBUQUE As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnCAPACIDAD As Global.System.Data.DataColumn
        
        Private columnESTADOCONTE As Global.System.Data.DataColumn
        
        Private columnPESO As Global.System.Data.DataColumn
        
        Private columnCVEEQUIPO As Global.System.Data.DataColumn
        
        Private columnCANTIDADEQ As Global.System.Data.DataColumn
        
        Private columnVIA As Global.System.Data.DataColumn
        
        Private columnNOMEQUIPO As Global.System.Data.DataColumn
        
        Private columnNOMVIA As Global.System.Data.DataColumn
        
        Private columnIDENCABEZADO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DETCONT"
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
        Public ReadOnly Property NIDBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPACIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPACIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADOCONTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADOCONTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVEEQUIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVEEQUIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDADEQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMEQUIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMEQUIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMVIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMVIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDENCABEZADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDENCABEZADO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DETCONTRow
            Get
                Return CType(Me.Rows(index),DETCONTRow)
            End Get
        End Property
        
        Public Event DETCONTRowChanging As DETCONTRowChangeEventHandler
        
        Public Event DETCONTRowChanged As DETCONTRowChangeEventHandler
        
        Public Event DETCONTRowDeleting As DETCONTRowChangeEventHandler
        
        Public Event DETCONTRowDeleted As DETCONTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDETCONTRow(ByVal row As DETCONTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDETCONTRow( _
                    ByVal NIDBUQUE As Decimal,  _
                    ByVal CANTIDAD As Decimal,  _
                    ByVal CAPACIDAD As Decimal,  _
                    ByVal ESTADOCONTE As String,  _
                    ByVal PESO As Double,  _
                    ByVal CVEEQUIPO As Decimal,  _
                    ByVal CANTIDADEQ As Decimal,  _
                    ByVal VIA As String,  _
                    ByVal NOMEQUIPO As String,  _
                    ByVal NOMVIA As String,  _
                    ByVal IDENCABEZADO As Decimal) As DETCONTRow
            Dim rowDETCONTRow As DETCONTRow = CType(Me.NewRow,DETCONTRow)
            Dim columnValuesArray() As Object = New Object() {NIDBUQUE, CANTIDAD, CAPACIDAD, ESTADOCONTE, PESO, CVEEQUIPO, CANTIDADEQ, VIA, NOMEQUIPO, NOMVIA, IDENCABEZADO}
            rowDETCONTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDETCONTRow)
            Return rowDETCONTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DETCONTDataTable = CType(MyBase.Clone,DETCONTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DETCONTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDBUQUE = MyBase.Columns("NIDBUQUE")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnCAPACIDAD = MyBase.Columns("CAPACIDAD")
            Me.columnESTADOCONTE = MyBase.Columns("ESTADOCONTE")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnCVEEQUIPO = MyBase.Columns("CVEEQUIPO")
            Me.columnCANTIDADEQ = MyBase.Columns("CANTIDADEQ")
            Me.columnVIA = MyBase.Columns("VIA")
            Me.columnNOMEQUIPO = MyBase.Columns("NOMEQUIPO")
            Me.columnNOMVIA = MyBase.Columns("NOMVIA")
            Me.columnIDENCABEZADO = MyBase.Columns("IDENCABEZADO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDBUQUE = New Global.System.Data.DataColumn("NIDBUQUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDBUQUE)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnCAPACIDAD = New Global.System.Data.DataColumn("CAPACIDAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPACIDAD)
            Me.columnESTADOCONTE = New Global.System.Data.DataColumn("ESTADOCONTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADOCONTE)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnCVEEQUIPO = New Global.System.Data.DataColumn("CVEEQUIPO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVEEQUIPO)
            Me.columnCANTIDADEQ = New Global.System.Data.DataColumn("CANTIDADEQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDADEQ)
            Me.columnVIA = New Global.System.Data.DataColumn("VIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIA)
            Me.columnNOMEQUIPO = New Global.System.Data.DataColumn("NOMEQUIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMEQUIPO)
            Me.columnNOMVIA = New Global.System.Data.DataColumn("NOMVIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMVIA)
            Me.columnIDENCABEZADO = New Global.System.Data.DataColumn("IDENCABEZADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDENCABEZADO)
            Me.columnNIDBUQUE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDETCONTRow() As DETCONTRow
            Return CType(Me.NewRow,DETCONTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DETCONTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DETCONTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DETCONTRowChangedEvent) Is Nothing) Then
                RaiseEvent DETCONTRowChanged(Me, New DETCONTRowChangeEvent(CType(e.Row,DETCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DETCONTRowChangingEvent) Is Nothing) Then
                RaiseEvent DETCONTRowChanging(Me, New DETCONTRowChangeEvent(CType(e.Row,DETCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DETCONTRowDeletedEvent) Is Nothing) Then
                RaiseEvent DETCONTRowDeleted(Me, New DETCONTRowChangeEvent(CType(e.Row,DETCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DETCONTRowDeletingEvent) Is Nothing) Then
                RaiseEvent DETCONTRowDeleting(Me, New DETCONTRowChangeEvent(CType(e.Row,DETCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDETCONTRow(ByVal row As DETCONTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_OperacionBuques = New DS_OperacionBuques()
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
            attribute2.FixedValue = "DETCONTDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DETVEHICULOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDBUQUE As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnMARCA As Global.System.Data.DataColumn
        
        Private columnMODELO As Global.System.Data.DataColumn
        
        Private columnPESO As Global.System.Data.DataColumn
        
        Private columnCVEEQUIPO As Global.System.Data.DataColumn
        
        Private columnCANTIDADEQ As Global.System.Data.DataColumn
        
        Private columnVIA As Global.System.Data.DataColumn
        
        Private columnNOMEQUIPO As Global.System.Data.DataColumn
        
        Private columnNOMVIA As Global.System.Data.DataColumn
        
        Private columnNOMMARCA As Global.System.Data.DataColumn
        
        Private columnNOMMODELO As Global.System.Data.DataColumn
        
        Private columnIDENCABEZADO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DETVEHICULOS"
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
        Public ReadOnly Property NIDBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARCA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MODELOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODELO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVEEQUIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVEEQUIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDADEQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMEQUIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMEQUIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMVIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMVIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMMARCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMMARCA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMMODELOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMMODELO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDENCABEZADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDENCABEZADO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DETVEHICULOSRow
            Get
                Return CType(Me.Rows(index),DETVEHICULOSRow)
            End Get
        End Property
        
        Public Event DETVEHICULOSRowChanging As DETVEHICULOSRowChangeEventHandler
        
        Public Event DETVEHICULOSRowChanged As DETVEHICULOSRowChangeEventHandler
        
        Public Event DETVEHICULOSRowDeleting As DETVEHICULOSRowChangeEventHandler
        
        Public Event DETVEHICULOSRowDeleted As DETVEHICULOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDETVEHICULOSRow(ByVal row As DETVEHICULOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDETVEHICULOSRow( _
                    ByVal NIDBUQUE As Decimal,  _
                    ByVal CANTIDAD As Decimal,  _
                    ByVal MARCA As String,  _
                    ByVal MODELO As String,  _
                    ByVal PESO As Double,  _
                    ByVal CVEEQUIPO As Decimal,  _
                    ByVal CANTIDADEQ As Decimal,  _
                    ByVal VIA As String,  _
                    ByVal NOMEQUIPO As String,  _
                    ByVal NOMVIA As String,  _
                    ByVal NOMMARCA As String,  _
                    ByVal NOMMODELO As String,  _
                    ByVal IDENCABEZADO As Decimal) As DETVEHICULOSRow
            Dim rowDETVEHICULOSRow As DETVEHICULOSRow = CType(Me.NewRow,DETVEHICULOSRow)
            Dim columnValuesArray() As Object = New Object() {NIDBUQUE, CANTIDAD, MARCA, MODELO, PESO, CVEEQUIPO, CANTIDADEQ, VIA, NOMEQUIPO, NOMVIA, NOMMARCA, NOMMODELO, IDENCABEZADO}
            rowDETVEHICULOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDETVEHICULOSRow)
            Return rowDETVEHICULOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DETVEHICULOSDataTable = CType(MyBase.Clone,DETVEHICULOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DETVEHICULOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDBUQUE = MyBase.Columns("NIDBUQUE")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnMARCA = MyBase.Columns("MARCA")
            Me.columnMODELO = MyBase.Columns("MODELO")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnCVEEQUIPO = MyBase.Columns("CVEEQUIPO")
            Me.columnCANTIDADEQ = MyBase.Columns("CANTIDADEQ")
            Me.columnVIA = MyBase.Columns("VIA")
            Me.columnNOMEQUIPO = MyBase.Columns("NOMEQUIPO")
            Me.columnNOMVIA = MyBase.Columns("NOMVIA")
            Me.columnNOMMARCA = MyBase.Columns("NOMMARCA")
            Me.columnNOMMODELO = MyBase.Columns("NOMMODELO")
            Me.columnIDENCABEZADO = MyBase.Columns("IDENCABEZADO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDBUQUE = New Global.System.Data.DataColumn("NIDBUQUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDBUQUE)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnMARCA = New Global.System.Data.DataColumn("MARCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARCA)
            Me.columnMODELO = New Global.System.Data.DataColumn("MODELO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODELO)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnCVEEQUIPO = New Global.System.Data.DataColumn("CVEEQUIPO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVEEQUIPO)
            Me.columnCANTIDADEQ = New Global.System.Data.DataColumn("CANTIDADEQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDADEQ)
            Me.columnVIA = New Global.System.Data.DataColumn("VIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIA)
            Me.columnNOMEQUIPO = New Global.System.Data.DataColumn("NOMEQUIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMEQUIPO)
            Me.columnNOMVIA = New Global.System.Data.DataColumn("NOMVIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMVIA)
            Me.columnNOMMARCA = New Global.System.Data.DataColumn("NOMMARCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMMARCA)
            Me.columnNOMMODELO = New Global.System.Data.DataColumn("NOMMODELO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMMODELO)
            Me.columnIDENCABEZADO = New Global.System.Data.DataColumn("IDENCABEZADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDENCABEZADO)
            Me.columnNIDBUQUE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDETVEHICULOSRow() As DETVEHICULOSRow
            Return CType(Me.NewRow,DETVEHICULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DETVEHICULOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DETVEHICULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DETVEHICULOSRowChangedEvent) Is Nothing) Then
                RaiseEvent DETVEHICULOSRowChanged(Me, New DETVEHICULOSRowChangeEvent(CType(e.Row,DETVEHICULOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DETVEHICULOSRowChangingEvent) Is Nothing) Then
                RaiseEvent DETVEHICULOSRowChanging(Me, New DETVEHICULOSRowChangeEvent(CType(e.Row,DETVEHICULOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DETVEHICULOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent DETVEHICULOSRowDeleted(Me, New DETVEHICULOSRowChangeEvent(CType(e.Row,DETVEHICULOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DETVEHICULOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent DETVEHICULOSRowDeleting(Me, New DETVEHICULOSRowChangeEvent(CType(e.Row,DETVEHICULOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDETVEHICULOSRow(ByVal row As DETVEHICULOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_OperacionBuques = New DS_OperacionBuques()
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
            attribute2.FixedValue = "DETVEHICULOSDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TIEMPODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDBUQUE As Global.System.Data.DataColumn
        
        Private columnTIEMPO As Global.System.Data.DataColumn
        
        Private columnCVEDEMORA As Global.System.Data.DataColumn
        
        Private columnTIPOSUCESO As Global.System.Data.DataColumn
        
        Private columnNOMDEMORA As Global.System.Data.DataColumn
        
        Private columnNOMSUCESO As Global.System.Data.DataColumn
        
        Private columnIDENCABEZADO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIEMPO"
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
        Public ReadOnly Property NIDBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIEMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIEMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CVEDEMORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVEDEMORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOSUCESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOSUCESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMDEMORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMDEMORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMSUCESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMSUCESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDENCABEZADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDENCABEZADO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIEMPORow
            Get
                Return CType(Me.Rows(index),TIEMPORow)
            End Get
        End Property
        
        Public Event TIEMPORowChanging As TIEMPORowChangeEventHandler
        
        Public Event TIEMPORowChanged As TIEMPORowChangeEventHandler
        
        Public Event TIEMPORowDeleting As TIEMPORowChangeEventHandler
        
        Public Event TIEMPORowDeleted As TIEMPORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTIEMPORow(ByVal row As TIEMPORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTIEMPORow(ByVal NIDBUQUE As Decimal, ByVal TIEMPO As Double, ByVal CVEDEMORA As Decimal, ByVal TIPOSUCESO As Decimal, ByVal NOMDEMORA As String, ByVal NOMSUCESO As String, ByVal IDENCABEZADO As Decimal) As TIEMPORow
            Dim rowTIEMPORow As TIEMPORow = CType(Me.NewRow,TIEMPORow)
            Dim columnValuesArray() As Object = New Object() {NIDBUQUE, TIEMPO, CVEDEMORA, TIPOSUCESO, NOMDEMORA, NOMSUCESO, IDENCABEZADO}
            rowTIEMPORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIEMPORow)
            Return rowTIEMPORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIEMPODataTable = CType(MyBase.Clone,TIEMPODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIEMPODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDBUQUE = MyBase.Columns("NIDBUQUE")
            Me.columnTIEMPO = MyBase.Columns("TIEMPO")
            Me.columnCVEDEMORA = MyBase.Columns("CVEDEMORA")
            Me.columnTIPOSUCESO = MyBase.Columns("TIPOSUCESO")
            Me.columnNOMDEMORA = MyBase.Columns("NOMDEMORA")
            Me.columnNOMSUCESO = MyBase.Columns("NOMSUCESO")
            Me.columnIDENCABEZADO = MyBase.Columns("IDENCABEZADO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDBUQUE = New Global.System.Data.DataColumn("NIDBUQUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDBUQUE)
            Me.columnTIEMPO = New Global.System.Data.DataColumn("TIEMPO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEMPO)
            Me.columnCVEDEMORA = New Global.System.Data.DataColumn("CVEDEMORA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVEDEMORA)
            Me.columnTIPOSUCESO = New Global.System.Data.DataColumn("TIPOSUCESO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOSUCESO)
            Me.columnNOMDEMORA = New Global.System.Data.DataColumn("NOMDEMORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMDEMORA)
            Me.columnNOMSUCESO = New Global.System.Data.DataColumn("NOMSUCESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMSUCESO)
            Me.columnIDENCABEZADO = New Global.System.Data.DataColumn("IDENCABEZADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDENCABEZADO)
            Me.columnNIDBUQUE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTIEMPORow() As TIEMPORow
            Return CType(Me.NewRow,TIEMPORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIEMPORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIEMPORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TIEMPORowChangedEvent) Is Nothing) Then
                RaiseEvent TIEMPORowChanged(Me, New TIEMPORowChangeEvent(CType(e.Row,TIEMPORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TIEMPORowChangingEvent) Is Nothing) Then
                RaiseEvent TIEMPORowChanging(Me, New TIEMPORowChangeEvent(CType(e.Row,TIEMPORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TIEMPORowDeletedEvent) Is Nothing) Then
                RaiseEvent TIEMPORowDeleted(Me, New TIEMPORowChangeEvent(CType(e.Row,TIEMPORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TIEMPORowDeletingEvent) Is Nothing) Then
                RaiseEvent TIEMPORowDeleting(Me, New TIEMPORowChangeEvent(CType(e.Row,TIEMPORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTIEMPORow(ByVal row As TIEMPORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_OperacionBuques = New DS_OperacionBuques()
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
            attribute2.FixedValue = "TIEMPODataTable"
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
    Partial Public Class ENCBUQUESRow
        Inherits Global.System.Data.DataRow
        
        Private tableENCBUQUES As ENCBUQUESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENCBUQUES = CType(Me.Table,ENCBUQUESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDBUQUE() As Decimal
            Get
                Return CType(Me(Me.tableENCBUQUES.NIDBUQUEColumn),Decimal)
            End Get
            Set
                Me(Me.tableENCBUQUES.NIDBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.VIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAFICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.TRAFICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRAFICO' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.TRAFICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.NAVIERAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRISTA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.MANIOBRISTAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRISTA' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.MUELLEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INICIOOP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.INICIOOPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INICIOOP' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.INICIOOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINOP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.FINOPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FINOP' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.FINOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSACCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.TRANSACCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANSACCION' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.TRANSACCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.NOMMANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMANIOBRISTA' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.NOMMANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.NOMMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMUELLE' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.NOMMUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.NOMBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBUQUE' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.NOMBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.NOMNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMNAVIERA' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.NOMNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDENCABEZADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCBUQUES.IDENCABEZADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDENCABEZADO' de la tabla 'ENCBUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCBUQUES.IDENCABEZADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableENCBUQUES.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAFICONull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.TRAFICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAFICONull()
            Me(Me.tableENCBUQUES.TRAFICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableENCBUQUES.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANIOBRISTANull()
            Me(Me.tableENCBUQUES.MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableENCBUQUES.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINICIOOPNull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.INICIOOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINICIOOPNull()
            Me(Me.tableENCBUQUES.INICIOOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFINOPNull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.FINOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFINOPNull()
            Me(Me.tableENCBUQUES.FINOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANSACCIONNull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.TRANSACCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANSACCIONNull()
            Me(Me.tableENCBUQUES.TRANSACCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.NOMMANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMANIOBRISTANull()
            Me(Me.tableENCBUQUES.NOMMANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMUELLENull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.NOMMUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMUELLENull()
            Me(Me.tableENCBUQUES.NOMMUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBUQUENull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.NOMBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBUQUENull()
            Me(Me.tableENCBUQUES.NOMBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.NOMNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMNAVIERANull()
            Me(Me.tableENCBUQUES.NOMNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDENCABEZADONull() As Boolean
            Return Me.IsNull(Me.tableENCBUQUES.IDENCABEZADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDENCABEZADONull()
            Me(Me.tableENCBUQUES.IDENCABEZADOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DETGRALRow
        Inherits Global.System.Data.DataRow
        
        Private tableDETGRAL As DETGRALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDETGRAL = CType(Me.Table,DETGRALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDBUQUE() As Decimal
            Get
                Return CType(Me(Me.tableDETGRAL.NIDBUQUEColumn),Decimal)
            End Get
            Set
                Me(Me.tableDETGRAL.NIDBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVEPRODUCTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.CVEPRODUCTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CVEPRODUCTO' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.CVEPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.CANTIDADColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBALAJE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.EMBALAJEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBALAJE' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.TONELADASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVEEQUIPO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.CVEEQUIPOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CVEEQUIPO' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.CVEEQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDADEQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.CANTIDADEQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDADEQ' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.CANTIDADEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.VIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIA' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.VIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.NOMPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMPRODUCTO' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.NOMPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.NOMEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMEMBALAJE' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.NOMEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMEQUIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.NOMEQUIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMEQUIPO' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.NOMEQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMVIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.NOMVIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMVIA' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.NOMVIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDENCABEZADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETGRAL.IDENCABEZADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDENCABEZADO' de la tabla 'DETGRAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETGRAL.IDENCABEZADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVEPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.CVEPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVEPRODUCTONull()
            Me(Me.tableDETGRAL.CVEPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableDETGRAL.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBALAJENull()
            Me(Me.tableDETGRAL.EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableDETGRAL.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVEEQUIPONull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.CVEEQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVEEQUIPONull()
            Me(Me.tableDETGRAL.CVEEQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADEQNull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.CANTIDADEQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADEQNull()
            Me(Me.tableDETGRAL.CANTIDADEQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIANull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.VIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIANull()
            Me(Me.tableDETGRAL.VIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.NOMPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMPRODUCTONull()
            Me(Me.tableDETGRAL.NOMPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.NOMEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMEMBALAJENull()
            Me(Me.tableDETGRAL.NOMEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMEQUIPONull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.NOMEQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMEQUIPONull()
            Me(Me.tableDETGRAL.NOMEQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMVIANull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.NOMVIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMVIANull()
            Me(Me.tableDETGRAL.NOMVIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDENCABEZADONull() As Boolean
            Return Me.IsNull(Me.tableDETGRAL.IDENCABEZADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDENCABEZADONull()
            Me(Me.tableDETGRAL.IDENCABEZADOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DETCONTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDETCONT As DETCONTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDETCONT = CType(Me.Table,DETCONTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDBUQUE() As Decimal
            Get
                Return CType(Me(Me.tableDETCONT.NIDBUQUEColumn),Decimal)
            End Get
            Set
                Me(Me.tableDETCONT.NIDBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.CANTIDADColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPACIDAD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.CAPACIDADColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAPACIDAD' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.CAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADOCONTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.ESTADOCONTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADOCONTE' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.ESTADOCONTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.PESOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVEEQUIPO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.CVEEQUIPOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CVEEQUIPO' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.CVEEQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDADEQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.CANTIDADEQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDADEQ' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.CANTIDADEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.VIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIA' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.VIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMEQUIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.NOMEQUIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMEQUIPO' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.NOMEQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMVIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.NOMVIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMVIA' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.NOMVIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDENCABEZADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETCONT.IDENCABEZADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDENCABEZADO' de la tabla 'DETCONT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETCONT.IDENCABEZADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableDETCONT.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.CAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPACIDADNull()
            Me(Me.tableDETCONT.CAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADOCONTENull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.ESTADOCONTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADOCONTENull()
            Me(Me.tableDETCONT.ESTADOCONTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableDETCONT.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVEEQUIPONull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.CVEEQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVEEQUIPONull()
            Me(Me.tableDETCONT.CVEEQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADEQNull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.CANTIDADEQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADEQNull()
            Me(Me.tableDETCONT.CANTIDADEQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIANull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.VIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIANull()
            Me(Me.tableDETCONT.VIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMEQUIPONull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.NOMEQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMEQUIPONull()
            Me(Me.tableDETCONT.NOMEQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMVIANull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.NOMVIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMVIANull()
            Me(Me.tableDETCONT.NOMVIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDENCABEZADONull() As Boolean
            Return Me.IsNull(Me.tableDETCONT.IDENCABEZADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDENCABEZADONull()
            Me(Me.tableDETCONT.IDENCABEZADOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DETVEHICULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDETVEHICULOS As DETVEHICULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDETVEHICULOS = CType(Me.Table,DETVEHICULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDBUQUE() As Decimal
            Get
                Return CType(Me(Me.tableDETVEHICULOS.NIDBUQUEColumn),Decimal)
            End Get
            Set
                Me(Me.tableDETVEHICULOS.NIDBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.CANTIDADColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCA' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.MODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MODELO' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.MODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.PESOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVEEQUIPO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.CVEEQUIPOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CVEEQUIPO' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.CVEEQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDADEQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.CANTIDADEQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDADEQ' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.CANTIDADEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.VIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIA' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.VIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMEQUIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.NOMEQUIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMEQUIPO' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.NOMEQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMVIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.NOMVIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMVIA' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.NOMVIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.NOMMARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMARCA' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.NOMMARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.NOMMODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMODELO' de la tabla 'DETVEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.NOMMODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDENCABEZADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDETVEHICULOS.IDENCABEZADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDENCABEZADO' de la tabla 'DETVEHICULOS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETVEHICULOS.IDENCABEZADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableDETVEHICULOS.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCANull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.MARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCANull()
            Me(Me.tableDETVEHICULOS.MARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODELONull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.MODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODELONull()
            Me(Me.tableDETVEHICULOS.MODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableDETVEHICULOS.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVEEQUIPONull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.CVEEQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVEEQUIPONull()
            Me(Me.tableDETVEHICULOS.CVEEQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADEQNull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.CANTIDADEQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADEQNull()
            Me(Me.tableDETVEHICULOS.CANTIDADEQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIANull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.VIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIANull()
            Me(Me.tableDETVEHICULOS.VIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMEQUIPONull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.NOMEQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMEQUIPONull()
            Me(Me.tableDETVEHICULOS.NOMEQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMVIANull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.NOMVIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMVIANull()
            Me(Me.tableDETVEHICULOS.NOMVIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMARCANull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.NOMMARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMARCANull()
            Me(Me.tableDETVEHICULOS.NOMMARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMODELONull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.NOMMODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMODELONull()
            Me(Me.tableDETVEHICULOS.NOMMODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDENCABEZADONull() As Boolean
            Return Me.IsNull(Me.tableDETVEHICULOS.IDENCABEZADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDENCABEZADONull()
            Me(Me.tableDETVEHICULOS.IDENCABEZADOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIEMPORow
        Inherits Global.System.Data.DataRow
        
        Private tableTIEMPO As TIEMPODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIEMPO = CType(Me.Table,TIEMPODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDBUQUE() As Decimal
            Get
                Return CType(Me(Me.tableTIEMPO.NIDBUQUEColumn),Decimal)
            End Get
            Set
                Me(Me.tableTIEMPO.NIDBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIEMPO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIEMPO.TIEMPOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIEMPO' de la tabla 'TIEMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIEMPO.TIEMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CVEDEMORA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTIEMPO.CVEDEMORAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CVEDEMORA' de la tabla 'TIEMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIEMPO.CVEDEMORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOSUCESO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTIEMPO.TIPOSUCESOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOSUCESO' de la tabla 'TIEMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIEMPO.TIPOSUCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMDEMORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIEMPO.NOMDEMORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMDEMORA' de la tabla 'TIEMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIEMPO.NOMDEMORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMSUCESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIEMPO.NOMSUCESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMSUCESO' de la tabla 'TIEMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIEMPO.NOMSUCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDENCABEZADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTIEMPO.IDENCABEZADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDENCABEZADO' de la tabla 'TIEMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIEMPO.IDENCABEZADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIEMPONull() As Boolean
            Return Me.IsNull(Me.tableTIEMPO.TIEMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIEMPONull()
            Me(Me.tableTIEMPO.TIEMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCVEDEMORANull() As Boolean
            Return Me.IsNull(Me.tableTIEMPO.CVEDEMORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCVEDEMORANull()
            Me(Me.tableTIEMPO.CVEDEMORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOSUCESONull() As Boolean
            Return Me.IsNull(Me.tableTIEMPO.TIPOSUCESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOSUCESONull()
            Me(Me.tableTIEMPO.TIPOSUCESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMDEMORANull() As Boolean
            Return Me.IsNull(Me.tableTIEMPO.NOMDEMORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMDEMORANull()
            Me(Me.tableTIEMPO.NOMDEMORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMSUCESONull() As Boolean
            Return Me.IsNull(Me.tableTIEMPO.NOMSUCESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMSUCESONull()
            Me(Me.tableTIEMPO.NOMSUCESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDENCABEZADONull() As Boolean
            Return Me.IsNull(Me.tableTIEMPO.IDENCABEZADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDENCABEZADONull()
            Me(Me.tableTIEMPO.IDENCABEZADOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ENCBUQUESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ENCBUQUESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ENCBUQUESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ENCBUQUESRow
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
    Public Class DETGRALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DETGRALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DETGRALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DETGRALRow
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
    Public Class DETCONTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DETCONTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DETCONTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DETCONTRow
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
    Public Class DETVEHICULOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DETVEHICULOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DETVEHICULOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DETVEHICULOSRow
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
    Public Class TIEMPORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TIEMPORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TIEMPORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TIEMPORow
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
