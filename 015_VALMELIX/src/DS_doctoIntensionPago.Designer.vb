Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_doctoIntensionPago"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_doctoIntensionPago
    Inherits Global.System.Data.DataSet
    
    Private tableINCPAGO As INCPAGODataTable
    
    Private tableINCPAGO_MCIA As INCPAGO_MCIADataTable
    
    Private tableINCPAGO_ANEXO As INCPAGO_ANEXODataTable
    
    Private relationFK_INCPAGO_INCPAGO_MCIA As Global.System.Data.DataRelation
    
    Private relationFK_INCPAGO_INCPAGO_ANEXO As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("INCPAGO")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGODataTable(ds.Tables("INCPAGO")))
            End If
            If (Not (ds.Tables("INCPAGO_MCIA")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_MCIADataTable(ds.Tables("INCPAGO_MCIA")))
            End If
            If (Not (ds.Tables("INCPAGO_ANEXO")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_ANEXODataTable(ds.Tables("INCPAGO_ANEXO")))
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
    Public ReadOnly Property INCPAGO() As INCPAGODataTable
        Get
            Return Me.tableINCPAGO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INCPAGO_MCIA() As INCPAGO_MCIADataTable
        Get
            Return Me.tableINCPAGO_MCIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INCPAGO_ANEXO() As INCPAGO_ANEXODataTable
        Get
            Return Me.tableINCPAGO_ANEXO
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
        Dim cln As DS_doctoIntensionPago = CType(MyBase.Clone,DS_doctoIntensionPago)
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
            If (Not (ds.Tables("INCPAGO")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGODataTable(ds.Tables("INCPAGO")))
            End If
            If (Not (ds.Tables("INCPAGO_MCIA")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_MCIADataTable(ds.Tables("INCPAGO_MCIA")))
            End If
            If (Not (ds.Tables("INCPAGO_ANEXO")) Is Nothing) Then
                MyBase.Tables.Add(New INCPAGO_ANEXODataTable(ds.Tables("INCPAGO_ANEXO")))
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
        Me.tableINCPAGO = CType(MyBase.Tables("INCPAGO"),INCPAGODataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCPAGO) Is Nothing) Then
                Me.tableINCPAGO.InitVars
            End If
        End If
        Me.tableINCPAGO_MCIA = CType(MyBase.Tables("INCPAGO_MCIA"),INCPAGO_MCIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCPAGO_MCIA) Is Nothing) Then
                Me.tableINCPAGO_MCIA.InitVars
            End If
        End If
        Me.tableINCPAGO_ANEXO = CType(MyBase.Tables("INCPAGO_ANEXO"),INCPAGO_ANEXODataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCPAGO_ANEXO) Is Nothing) Then
                Me.tableINCPAGO_ANEXO.InitVars
            End If
        End If
        Me.relationFK_INCPAGO_INCPAGO_MCIA = Me.Relations("FK_INCPAGO_INCPAGO_MCIA")
        Me.relationFK_INCPAGO_INCPAGO_ANEXO = Me.Relations("FK_INCPAGO_INCPAGO_ANEXO")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_doctoIntensionPago"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_doctoIntensionPago.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableINCPAGO = New INCPAGODataTable()
        MyBase.Tables.Add(Me.tableINCPAGO)
        Me.tableINCPAGO_MCIA = New INCPAGO_MCIADataTable()
        MyBase.Tables.Add(Me.tableINCPAGO_MCIA)
        Me.tableINCPAGO_ANEXO = New INCPAGO_ANEXODataTable()
        MyBase.Tables.Add(Me.tableINCPAGO_ANEXO)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_INCPAGO_INCPAGO_MCIA", New Global.System.Data.DataColumn() {Me.tableINCPAGO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_MCIA.CodigoColumn})
        Me.tableINCPAGO_MCIA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_INCPAGO_INCPAGO_ANEXO", New Global.System.Data.DataColumn() {Me.tableINCPAGO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_ANEXO.CODIGOColumn})
        Me.tableINCPAGO_ANEXO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_INCPAGO_INCPAGO_MCIA = New Global.System.Data.DataRelation("FK_INCPAGO_INCPAGO_MCIA", New Global.System.Data.DataColumn() {Me.tableINCPAGO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_MCIA.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_INCPAGO_INCPAGO_MCIA)
        Me.relationFK_INCPAGO_INCPAGO_ANEXO = New Global.System.Data.DataRelation("FK_INCPAGO_INCPAGO_ANEXO", New Global.System.Data.DataColumn() {Me.tableINCPAGO.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableINCPAGO_ANEXO.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_INCPAGO_INCPAGO_ANEXO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCPAGO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCPAGO_MCIA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCPAGO_ANEXO() As Boolean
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
        Dim ds As DS_doctoIntensionPago = New DS_doctoIntensionPago()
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
    Public Class INCPAGODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnFolioIntension As Global.System.Data.DataColumn
        
        Private columnFecha_Creacion As Global.System.Data.DataColumn
        
        Private columnEmisor As Global.System.Data.DataColumn
        
        Private columnTipoDeServicio As Global.System.Data.DataColumn
        
        Private columnFormaDePago As Global.System.Data.DataColumn
        
        Private columnRecintoFiscal As Global.System.Data.DataColumn
        
        Private columnNaviero As Global.System.Data.DataColumn
        
        Private columnAduanal As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnRfcCliente As Global.System.Data.DataColumn
        
        Private columnFechaVigencia As Global.System.Data.DataColumn
        
        Private columnReferenciaBancaria As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnNeto As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnInteres As Global.System.Data.DataColumn
        
        Private columnSubtotal As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnComentarios As Global.System.Data.DataColumn
        
        Private columnCodigoDeBarras As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCPAGO"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioIntensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioIntension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_CreacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Creacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeServicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaDePagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaDePago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecintoFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecintoFiscal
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
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoDeBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoDeBarras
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INCPAGORow
            Get
                Return CType(Me.Rows(index),INCPAGORow)
            End Get
        End Property
        
        Public Event INCPAGORowChanging As INCPAGORowChangeEventHandler
        
        Public Event INCPAGORowChanged As INCPAGORowChangeEventHandler
        
        Public Event INCPAGORowDeleting As INCPAGORowChangeEventHandler
        
        Public Event INCPAGORowDeleted As INCPAGORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINCPAGORow(ByVal row As INCPAGORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINCPAGORow( _
                    ByVal Codigo As String,  _
                    ByVal FolioIntension As String,  _
                    ByVal Fecha_Creacion As String,  _
                    ByVal Emisor As String,  _
                    ByVal TipoDeServicio As String,  _
                    ByVal FormaDePago As String,  _
                    ByVal RecintoFiscal As String,  _
                    ByVal Naviero As String,  _
                    ByVal Aduanal As String,  _
                    ByVal NombreCliente As String,  _
                    ByVal RfcCliente As String,  _
                    ByVal FechaVigencia As String,  _
                    ByVal ReferenciaBancaria As String,  _
                    ByVal Estado As String,  _
                    ByVal Neto As String,  _
                    ByVal Descuento As String,  _
                    ByVal Interes As String,  _
                    ByVal Subtotal As String,  _
                    ByVal Iva As String,  _
                    ByVal Total As String,  _
                    ByVal Comentarios As String,  _
                    ByVal CodigoDeBarras As String) As INCPAGORow
            Dim rowINCPAGORow As INCPAGORow = CType(Me.NewRow,INCPAGORow)
            Dim columnValuesArray() As Object = New Object() {Codigo, FolioIntension, Fecha_Creacion, Emisor, TipoDeServicio, FormaDePago, RecintoFiscal, Naviero, Aduanal, NombreCliente, RfcCliente, FechaVigencia, ReferenciaBancaria, Estado, Neto, Descuento, Interes, Subtotal, Iva, Total, Comentarios, CodigoDeBarras}
            rowINCPAGORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINCPAGORow)
            Return rowINCPAGORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INCPAGODataTable = CType(MyBase.Clone,INCPAGODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INCPAGODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFolioIntension = MyBase.Columns("FolioIntension")
            Me.columnFecha_Creacion = MyBase.Columns("Fecha_Creacion")
            Me.columnEmisor = MyBase.Columns("Emisor")
            Me.columnTipoDeServicio = MyBase.Columns("TipoDeServicio")
            Me.columnFormaDePago = MyBase.Columns("FormaDePago")
            Me.columnRecintoFiscal = MyBase.Columns("RecintoFiscal")
            Me.columnNaviero = MyBase.Columns("Naviero")
            Me.columnAduanal = MyBase.Columns("Aduanal")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnRfcCliente = MyBase.Columns("RfcCliente")
            Me.columnFechaVigencia = MyBase.Columns("FechaVigencia")
            Me.columnReferenciaBancaria = MyBase.Columns("ReferenciaBancaria")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnNeto = MyBase.Columns("Neto")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnInteres = MyBase.Columns("Interes")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnComentarios = MyBase.Columns("Comentarios")
            Me.columnCodigoDeBarras = MyBase.Columns("CodigoDeBarras")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFolioIntension = New Global.System.Data.DataColumn("FolioIntension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioIntension)
            Me.columnFecha_Creacion = New Global.System.Data.DataColumn("Fecha_Creacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Creacion)
            Me.columnEmisor = New Global.System.Data.DataColumn("Emisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor)
            Me.columnTipoDeServicio = New Global.System.Data.DataColumn("TipoDeServicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeServicio)
            Me.columnFormaDePago = New Global.System.Data.DataColumn("FormaDePago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaDePago)
            Me.columnRecintoFiscal = New Global.System.Data.DataColumn("RecintoFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecintoFiscal)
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
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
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
            Me.columnCodigoDeBarras = New Global.System.Data.DataColumn("CodigoDeBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDeBarras)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnCodigo}, false))
            Me.columnCodigo.Unique = true
            Me.columnCodigo.Caption = "CODIGO"
            Me.columnFecha_Creacion.Caption = "FECHA_CREACION"
            Me.columnEmisor.Caption = "EMISOR"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINCPAGORow() As INCPAGORow
            Return CType(Me.NewRow,INCPAGORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCPAGORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCPAGORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INCPAGORowChanged(Me, New INCPAGORowChangeEvent(CType(e.Row,INCPAGORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INCPAGORowChanging(Me, New INCPAGORowChangeEvent(CType(e.Row,INCPAGORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INCPAGORowDeleted(Me, New INCPAGORowChangeEvent(CType(e.Row,INCPAGORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INCPAGORowDeleting(Me, New INCPAGORowChangeEvent(CType(e.Row,INCPAGORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINCPAGORow(ByVal row As INCPAGORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_doctoIntensionPago = New DS_doctoIntensionPago()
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
            attribute2.FixedValue = "INCPAGODataTable"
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
    Public Class INCPAGO_MCIADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnvid As Global.System.Data.DataColumn
        
        Private columntipo_maniobra As Global.System.Data.DataColumn
        
        Private columnpuerto As Global.System.Data.DataColumn
        
        Private columnid_mcia As Global.System.Data.DataColumn
        
        Private columnptda_mcia As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnpeso As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnDesc_Buque As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnInteres As Global.System.Data.DataColumn
        
        Private columnNeto As Global.System.Data.DataColumn
        
        Private columnSubtotal As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnFactura As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCPAGO_MCIA"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvid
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
        Public ReadOnly Property BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Desc_BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Buque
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
        Public ReadOnly Property NetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeto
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
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INCPAGO_MCIARow
            Get
                Return CType(Me.Rows(index),INCPAGO_MCIARow)
            End Get
        End Property
        
        Public Event INCPAGO_MCIARowChanging As INCPAGO_MCIARowChangeEventHandler
        
        Public Event INCPAGO_MCIARowChanged As INCPAGO_MCIARowChangeEventHandler
        
        Public Event INCPAGO_MCIARowDeleting As INCPAGO_MCIARowChangeEventHandler
        
        Public Event INCPAGO_MCIARowDeleted As INCPAGO_MCIARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINCPAGO_MCIARow(ByVal row As INCPAGO_MCIARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINCPAGO_MCIARow( _
                    ByVal parentINCPAGORowByFK_INCPAGO_INCPAGO_MCIA As INCPAGORow,  _
                    ByVal vid As String,  _
                    ByVal tipo_maniobra As String,  _
                    ByVal puerto As String,  _
                    ByVal id_mcia As String,  _
                    ByVal ptda_mcia As String,  _
                    ByVal cantidad As String,  _
                    ByVal peso As String,  _
                    ByVal Buque As String,  _
                    ByVal Desc_Buque As String,  _
                    ByVal Descuento As String,  _
                    ByVal Interes As String,  _
                    ByVal Neto As String,  _
                    ByVal Subtotal As String,  _
                    ByVal Iva As String,  _
                    ByVal Total As String,  _
                    ByVal Estado As String,  _
                    ByVal Factura As String) As INCPAGO_MCIARow
            Dim rowINCPAGO_MCIARow As INCPAGO_MCIARow = CType(Me.NewRow,INCPAGO_MCIARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vid, tipo_maniobra, puerto, id_mcia, ptda_mcia, cantidad, peso, Buque, Desc_Buque, Descuento, Interes, Neto, Subtotal, Iva, Total, Estado, Factura}
            If (Not (parentINCPAGORowByFK_INCPAGO_INCPAGO_MCIA) Is Nothing) Then
                columnValuesArray(0) = parentINCPAGORowByFK_INCPAGO_INCPAGO_MCIA(0)
            End If
            rowINCPAGO_MCIARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINCPAGO_MCIARow)
            Return rowINCPAGO_MCIARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INCPAGO_MCIADataTable = CType(MyBase.Clone,INCPAGO_MCIADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INCPAGO_MCIADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnvid = MyBase.Columns("Vid")
            Me.columntipo_maniobra = MyBase.Columns("Tipo_maniobra")
            Me.columnpuerto = MyBase.Columns("Puerto")
            Me.columnid_mcia = MyBase.Columns("Id_mcia")
            Me.columnptda_mcia = MyBase.Columns("Ptda_mcia")
            Me.columncantidad = MyBase.Columns("Cantidad")
            Me.columnpeso = MyBase.Columns("Peso")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnDesc_Buque = MyBase.Columns("Desc_Buque")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnInteres = MyBase.Columns("Interes")
            Me.columnNeto = MyBase.Columns("Neto")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnFactura = MyBase.Columns("Factura")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnvid = New Global.System.Data.DataColumn("Vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnvid.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "vid")
            Me.columnvid.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "vidColumn")
            Me.columnvid.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnvid")
            Me.columnvid.ExtendedProperties.Add("Generator_UserColumnName", "Vid")
            MyBase.Columns.Add(Me.columnvid)
            Me.columntipo_maniobra = New Global.System.Data.DataColumn("Tipo_maniobra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columntipo_maniobra.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "tipo_maniobra")
            Me.columntipo_maniobra.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "tipo_maniobraColumn")
            Me.columntipo_maniobra.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columntipo_maniobra")
            Me.columntipo_maniobra.ExtendedProperties.Add("Generator_UserColumnName", "Tipo_maniobra")
            MyBase.Columns.Add(Me.columntipo_maniobra)
            Me.columnpuerto = New Global.System.Data.DataColumn("Puerto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnpuerto.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "puerto")
            Me.columnpuerto.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "puertoColumn")
            Me.columnpuerto.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnpuerto")
            Me.columnpuerto.ExtendedProperties.Add("Generator_UserColumnName", "Puerto")
            MyBase.Columns.Add(Me.columnpuerto)
            Me.columnid_mcia = New Global.System.Data.DataColumn("Id_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnid_mcia.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "id_mcia")
            Me.columnid_mcia.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "id_mciaColumn")
            Me.columnid_mcia.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnid_mcia")
            Me.columnid_mcia.ExtendedProperties.Add("Generator_UserColumnName", "Id_mcia")
            MyBase.Columns.Add(Me.columnid_mcia)
            Me.columnptda_mcia = New Global.System.Data.DataColumn("Ptda_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnptda_mcia.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "ptda_mcia")
            Me.columnptda_mcia.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ptda_mciaColumn")
            Me.columnptda_mcia.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnptda_mcia")
            Me.columnptda_mcia.ExtendedProperties.Add("Generator_UserColumnName", "Ptda_mcia")
            MyBase.Columns.Add(Me.columnptda_mcia)
            Me.columncantidad = New Global.System.Data.DataColumn("Cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columncantidad.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "cantidad")
            Me.columncantidad.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "cantidadColumn")
            Me.columncantidad.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columncantidad")
            Me.columncantidad.ExtendedProperties.Add("Generator_UserColumnName", "Cantidad")
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnpeso = New Global.System.Data.DataColumn("Peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnpeso.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "peso")
            Me.columnpeso.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "pesoColumn")
            Me.columnpeso.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnpeso")
            Me.columnpeso.ExtendedProperties.Add("Generator_UserColumnName", "Peso")
            MyBase.Columns.Add(Me.columnpeso)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnDesc_Buque = New Global.System.Data.DataColumn("Desc_Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Buque)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnInteres = New Global.System.Data.DataColumn("Interes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInteres)
            Me.columnNeto = New Global.System.Data.DataColumn("Neto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeto)
            Me.columnSubtotal = New Global.System.Data.DataColumn("Subtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotal)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Caption = "IDPago"
            Me.columnvid.Caption = "Viaje"
            Me.columntipo_maniobra.Caption = "Tipo de Maniobra"
            Me.columnid_mcia.Caption = "Conocimiento o Folio"
            Me.columnptda_mcia.Caption = "PtdaMcia"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINCPAGO_MCIARow() As INCPAGO_MCIARow
            Return CType(Me.NewRow,INCPAGO_MCIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCPAGO_MCIARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCPAGO_MCIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INCPAGO_MCIARowChanged(Me, New INCPAGO_MCIARowChangeEvent(CType(e.Row,INCPAGO_MCIARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INCPAGO_MCIARowChanging(Me, New INCPAGO_MCIARowChangeEvent(CType(e.Row,INCPAGO_MCIARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INCPAGO_MCIARowDeleted(Me, New INCPAGO_MCIARowChangeEvent(CType(e.Row,INCPAGO_MCIARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INCPAGO_MCIARowDeleting(Me, New INCPAGO_MCIARowChangeEvent(CType(e.Row,INCPAGO_MCIARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINCPAGO_MCIARow(ByVal row As INCPAGO_MCIARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_doctoIntensionPago = New DS_doctoIntensionPago()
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
            attribute2.FixedValue = "INCPAGO_MCIADataTable"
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
    Public Class INCPAGO_ANEXODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnIDARCHIVO As Global.System.Data.DataColumn
        
        Private columnNOMBREARCHIVO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnARCHIVOBIN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCPAGO_ANEXO"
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
        Public ReadOnly Property ARCHIVOBINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHIVOBIN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INCPAGO_ANEXORow
            Get
                Return CType(Me.Rows(index),INCPAGO_ANEXORow)
            End Get
        End Property
        
        Public Event INCPAGO_ANEXORowChanging As INCPAGO_ANEXORowChangeEventHandler
        
        Public Event INCPAGO_ANEXORowChanged As INCPAGO_ANEXORowChangeEventHandler
        
        Public Event INCPAGO_ANEXORowDeleting As INCPAGO_ANEXORowChangeEventHandler
        
        Public Event INCPAGO_ANEXORowDeleted As INCPAGO_ANEXORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINCPAGO_ANEXORow(ByVal row As INCPAGO_ANEXORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINCPAGO_ANEXORow(ByVal parentINCPAGORowByFK_INCPAGO_INCPAGO_ANEXO As INCPAGORow, ByVal IDARCHIVO As String, ByVal NOMBREARCHIVO As String, ByVal DESCRIPCION As String, ByVal ARCHIVOBIN() As Byte) As INCPAGO_ANEXORow
            Dim rowINCPAGO_ANEXORow As INCPAGO_ANEXORow = CType(Me.NewRow,INCPAGO_ANEXORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDARCHIVO, NOMBREARCHIVO, DESCRIPCION, ARCHIVOBIN}
            If (Not (parentINCPAGORowByFK_INCPAGO_INCPAGO_ANEXO) Is Nothing) Then
                columnValuesArray(0) = parentINCPAGORowByFK_INCPAGO_INCPAGO_ANEXO(0)
            End If
            rowINCPAGO_ANEXORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINCPAGO_ANEXORow)
            Return rowINCPAGO_ANEXORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INCPAGO_ANEXODataTable = CType(MyBase.Clone,INCPAGO_ANEXODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INCPAGO_ANEXODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGO = MyBase.Columns("Codigo")
            Me.columnIDARCHIVO = MyBase.Columns("IDArchivo")
            Me.columnNOMBREARCHIVO = MyBase.Columns("NombreArchivo")
            Me.columnDESCRIPCION = MyBase.Columns("Descripcion")
            Me.columnARCHIVOBIN = MyBase.Columns("ArchivoBIN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCODIGO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "CODIGO")
            Me.columnCODIGO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "CODIGOColumn")
            Me.columnCODIGO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCODIGO")
            Me.columnCODIGO.ExtendedProperties.Add("Generator_UserColumnName", "Codigo")
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnIDARCHIVO = New Global.System.Data.DataColumn("IDArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnIDARCHIVO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "IDARCHIVO")
            Me.columnIDARCHIVO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "IDARCHIVOColumn")
            Me.columnIDARCHIVO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnIDARCHIVO")
            Me.columnIDARCHIVO.ExtendedProperties.Add("Generator_UserColumnName", "IDArchivo")
            MyBase.Columns.Add(Me.columnIDARCHIVO)
            Me.columnNOMBREARCHIVO = New Global.System.Data.DataColumn("NombreArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNOMBREARCHIVO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "NOMBREARCHIVO")
            Me.columnNOMBREARCHIVO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NOMBREARCHIVOColumn")
            Me.columnNOMBREARCHIVO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNOMBREARCHIVO")
            Me.columnNOMBREARCHIVO.ExtendedProperties.Add("Generator_UserColumnName", "NombreArchivo")
            MyBase.Columns.Add(Me.columnNOMBREARCHIVO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDESCRIPCION.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DESCRIPCION")
            Me.columnDESCRIPCION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DESCRIPCIONColumn")
            Me.columnDESCRIPCION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDESCRIPCION")
            Me.columnDESCRIPCION.ExtendedProperties.Add("Generator_UserColumnName", "Descripcion")
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnARCHIVOBIN = New Global.System.Data.DataColumn("ArchivoBIN", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.columnARCHIVOBIN.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "ARCHIVOBIN")
            Me.columnARCHIVOBIN.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ARCHIVOBINColumn")
            Me.columnARCHIVOBIN.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnARCHIVOBIN")
            Me.columnARCHIVOBIN.ExtendedProperties.Add("Generator_UserColumnName", "ArchivoBIN")
            MyBase.Columns.Add(Me.columnARCHIVOBIN)
            Me.columnCODIGO.Caption = "CODIGO"
            Me.columnIDARCHIVO.Caption = "IDARCHIVO"
            Me.columnNOMBREARCHIVO.Caption = "NOMBREARCHIVO"
            Me.columnDESCRIPCION.Caption = "DESCRIPCION"
            Me.columnARCHIVOBIN.Caption = "ARCHIVOBIN"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINCPAGO_ANEXORow() As INCPAGO_ANEXORow
            Return CType(Me.NewRow,INCPAGO_ANEXORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCPAGO_ANEXORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCPAGO_ANEXORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INCPAGO_ANEXORowChanged(Me, New INCPAGO_ANEXORowChangeEvent(CType(e.Row,INCPAGO_ANEXORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INCPAGO_ANEXORowChanging(Me, New INCPAGO_ANEXORowChangeEvent(CType(e.Row,INCPAGO_ANEXORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INCPAGO_ANEXORowDeleted(Me, New INCPAGO_ANEXORowChangeEvent(CType(e.Row,INCPAGO_ANEXORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INCPAGO_ANEXORowDeleting(Me, New INCPAGO_ANEXORowChangeEvent(CType(e.Row,INCPAGO_ANEXORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINCPAGO_ANEXORow(ByVal row As INCPAGO_ANEXORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_doctoIntensionPago = New DS_doctoIntensionPago()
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
            attribute2.FixedValue = "INCPAGO_ANEXODataTable"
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
    Public Class INCPAGORow
        Inherits Global.System.Data.DataRow
        
        Private tableINCPAGO As INCPAGODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCPAGO = CType(Me.Table,INCPAGODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioIntension() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.FolioIntensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioIntension' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.FolioIntensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_Creacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.Fecha_CreacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Creacion' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.Fecha_CreacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.EmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Emisor' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.EmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeServicio() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.TipoDeServicioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDeServicio' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.TipoDeServicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaDePago() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.FormaDePagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaDePago' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.FormaDePagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecintoFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.RecintoFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecintoFiscal' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.RecintoFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naviero() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.NavieroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Naviero' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.NavieroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.AduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Aduanal' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.AduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCliente' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.NombreClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RfcCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.RfcClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RfcCliente' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.RfcClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaVigencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.FechaVigenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaVigencia' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.FechaVigenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReferenciaBancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.ReferenciaBancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ReferenciaBancaria' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.ReferenciaBancariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Neto() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.NetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Neto' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.NetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuento() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.DescuentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interes() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.InteresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Interes' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.InteresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.SubtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Subtotal' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iva' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comentarios() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.ComentariosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comentarios' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.ComentariosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoDeBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO.CodigoDeBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoDeBarras' de la tabla 'INCPAGO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO.CodigoDeBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableINCPAGO.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioIntensionNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.FolioIntensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioIntensionNull()
            Me(Me.tableINCPAGO.FolioIntensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_CreacionNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.Fecha_CreacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_CreacionNull()
            Me(Me.tableINCPAGO.Fecha_CreacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.EmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNull()
            Me(Me.tableINCPAGO.EmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoDeServicioNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.TipoDeServicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoDeServicioNull()
            Me(Me.tableINCPAGO.TipoDeServicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaDePagoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.FormaDePagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaDePagoNull()
            Me(Me.tableINCPAGO.FormaDePagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecintoFiscalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.RecintoFiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecintoFiscalNull()
            Me(Me.tableINCPAGO.RecintoFiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavieroNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.NavieroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNavieroNull()
            Me(Me.tableINCPAGO.NavieroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAduanalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.AduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAduanalNull()
            Me(Me.tableINCPAGO.AduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreClienteNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.NombreClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreClienteNull()
            Me(Me.tableINCPAGO.NombreClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRfcClienteNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.RfcClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRfcClienteNull()
            Me(Me.tableINCPAGO.RfcClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaVigenciaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.FechaVigenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaVigenciaNull()
            Me(Me.tableINCPAGO.FechaVigenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenciaBancariaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.ReferenciaBancariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenciaBancariaNull()
            Me(Me.tableINCPAGO.ReferenciaBancariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.EstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableINCPAGO.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.NetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetoNull()
            Me(Me.tableINCPAGO.NetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.DescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoNull()
            Me(Me.tableINCPAGO.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteresNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.InteresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteresNull()
            Me(Me.tableINCPAGO.InteresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtotalNull()
            Me(Me.tableINCPAGO.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaNull()
            Me(Me.tableINCPAGO.IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableINCPAGO.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComentariosNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.ComentariosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComentariosNull()
            Me(Me.tableINCPAGO.ComentariosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoDeBarrasNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO.CodigoDeBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoDeBarrasNull()
            Me(Me.tableINCPAGO.CodigoDeBarrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetINCPAGO_ANEXORows() As INCPAGO_ANEXORow()
            If (Me.Table.ChildRelations("FK_INCPAGO_INCPAGO_ANEXO") Is Nothing) Then
                Return New INCPAGO_ANEXORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_INCPAGO_INCPAGO_ANEXO")),INCPAGO_ANEXORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetINCPAGO_MCIARows() As INCPAGO_MCIARow()
            If (Me.Table.ChildRelations("FK_INCPAGO_INCPAGO_MCIA") Is Nothing) Then
                Return New INCPAGO_MCIARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_INCPAGO_INCPAGO_MCIA")),INCPAGO_MCIARow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_MCIARow
        Inherits Global.System.Data.DataRow
        
        Private tableINCPAGO_MCIA As INCPAGO_MCIADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCPAGO_MCIA = CType(Me.Table,INCPAGO_MCIADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableINCPAGO_MCIA.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.vidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vid' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.vidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tipo_maniobra' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.tipo_maniobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property puerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.puertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Puerto' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.puertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.id_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Id_mcia' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.id_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.ptda_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda_mcia' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.ptda_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.cantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.pesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.pesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Buque' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc_Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.Desc_BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Desc_Buque' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.Desc_BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuento() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.DescuentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Interes() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.InteresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Interes' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.InteresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Neto() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.NetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Neto' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.NetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.SubtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Subtotal' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iva' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_MCIA.FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Factura' de la tabla 'INCPAGO_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_MCIA.FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INCPAGORow() As INCPAGORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_INCPAGO_INCPAGO_MCIA")),INCPAGORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_INCPAGO_INCPAGO_MCIA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvidNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.vidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvidNull()
            Me(Me.tableINCPAGO_MCIA.vidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableINCPAGO_MCIA.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspuertoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.puertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpuertoNull()
            Me(Me.tableINCPAGO_MCIA.puertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mciaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.id_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mciaNull()
            Me(Me.tableINCPAGO_MCIA.id_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_mciaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.ptda_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_mciaNull()
            Me(Me.tableINCPAGO_MCIA.ptda_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscantidadNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.cantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcantidadNull()
            Me(Me.tableINCPAGO_MCIA.cantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspesoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.pesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpesoNull()
            Me(Me.tableINCPAGO_MCIA.pesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuqueNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.BuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuqueNull()
            Me(Me.tableINCPAGO_MCIA.BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc_BuqueNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.Desc_BuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc_BuqueNull()
            Me(Me.tableINCPAGO_MCIA.Desc_BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.DescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoNull()
            Me(Me.tableINCPAGO_MCIA.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInteresNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.InteresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInteresNull()
            Me(Me.tableINCPAGO_MCIA.InteresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.NetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetoNull()
            Me(Me.tableINCPAGO_MCIA.NetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtotalNull()
            Me(Me.tableINCPAGO_MCIA.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaNull()
            Me(Me.tableINCPAGO_MCIA.IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableINCPAGO_MCIA.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.EstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableINCPAGO_MCIA.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_MCIA.FacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaNull()
            Me(Me.tableINCPAGO_MCIA.FacturaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGO_ANEXORow
        Inherits Global.System.Data.DataRow
        
        Private tableINCPAGO_ANEXO As INCPAGO_ANEXODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCPAGO_ANEXO = CType(Me.Table,INCPAGO_ANEXODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'INCPAGO_ANEXO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO.IDARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDArchivo' de la tabla 'INCPAGO_ANEXO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO.IDARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBREARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO.NOMBREARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreArchivo' de la tabla 'INCPAGO_ANEXO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO.NOMBREARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'INCPAGO_ANEXO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHIVOBIN() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableINCPAGO_ANEXO.ARCHIVOBINColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ArchivoBIN' de la tabla 'INCPAGO_ANEXO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCPAGO_ANEXO.ARCHIVOBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INCPAGORow() As INCPAGORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_INCPAGO_INCPAGO_ANEXO")),INCPAGORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_INCPAGO_INCPAGO_ANEXO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableINCPAGO_ANEXO.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO.IDARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDARCHIVONull()
            Me(Me.tableINCPAGO_ANEXO.IDARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBREARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO.NOMBREARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBREARCHIVONull()
            Me(Me.tableINCPAGO_ANEXO.NOMBREARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableINCPAGO_ANEXO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHIVOBINNull() As Boolean
            Return Me.IsNull(Me.tableINCPAGO_ANEXO.ARCHIVOBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHIVOBINNull()
            Me(Me.tableINCPAGO_ANEXO.ARCHIVOBINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCPAGORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INCPAGORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As INCPAGORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As INCPAGORow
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
    Public Class INCPAGO_MCIARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INCPAGO_MCIARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As INCPAGO_MCIARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As INCPAGO_MCIARow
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
    Public Class INCPAGO_ANEXORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INCPAGO_ANEXORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As INCPAGO_ANEXORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As INCPAGO_ANEXORow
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
    
    Public Delegate Sub INCPAGORowChangeEventHandler(ByVal sender As Object, ByVal e As INCPAGORowChangeEvent)
    
    Public Delegate Sub INCPAGO_ANEXORowChangeEventHandler(ByVal sender As Object, ByVal e As INCPAGO_ANEXORowChangeEvent)
    
    Public Delegate Sub INCPAGO_MCIARowChangeEventHandler(ByVal sender As Object, ByVal e As INCPAGO_MCIARowChangeEvent)
End Class
