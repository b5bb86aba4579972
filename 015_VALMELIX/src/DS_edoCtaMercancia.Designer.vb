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
 Global.System.Xml.Serialization.XmlRootAttribute("DS_edoCtaMercancia"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_edoCtaMercancia
    Inherits Global.System.Data.DataSet
    
    Private tableMERCANCIAS As MERCANCIASDataTable
    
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
            If (Not (ds.Tables("MERCANCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New MERCANCIASDataTable(ds.Tables("MERCANCIAS")))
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
    Public ReadOnly Property MERCANCIAS() As MERCANCIASDataTable
        Get
            Return Me.tableMERCANCIAS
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
        Dim cln As DS_edoCtaMercancia = CType(MyBase.Clone,DS_edoCtaMercancia)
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
            If (Not (ds.Tables("MERCANCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New MERCANCIASDataTable(ds.Tables("MERCANCIAS")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableMERCANCIAS = CType(MyBase.Tables("MERCANCIAS"),MERCANCIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMERCANCIAS) Is Nothing) Then
                Me.tableMERCANCIAS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_edoCtaMercancia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_edoCtaMercancia.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMERCANCIAS = New MERCANCIASDataTable
        MyBase.Tables.Add(Me.tableMERCANCIAS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMERCANCIAS() As Boolean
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
        Dim ds As DS_edoCtaMercancia = New DS_edoCtaMercancia
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MERCANCIASRowChangeEventHandler(ByVal sender As Object, ByVal e As MERCANCIASRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MERCANCIASDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnseleccion As Global.System.Data.DataColumn
        
        Private columnvid As Global.System.Data.DataColumn
        
        Private columnvid_exportacion As Global.System.Data.DataColumn
        
        Private columnbuque As Global.System.Data.DataColumn
        
        Private columnnombre_buque As Global.System.Data.DataColumn
        
        Private columntipo_maniobra As Global.System.Data.DataColumn
        
        Private columnid_mcia As Global.System.Data.DataColumn
        
        Private columnpuerto As Global.System.Data.DataColumn
        
        Private columnnaviera As Global.System.Data.DataColumn
        
        Private columnag_aduanal As Global.System.Data.DataColumn
        
        Private columncliente_facturar As Global.System.Data.DataColumn
        
        Private columnrfc_cliente As Global.System.Data.DataColumn
        
        Private columnf_zarpe As Global.System.Data.DataColumn
        
        Private columnh_zarpe As Global.System.Data.DataColumn
        
        Private columnf_entrega As Global.System.Data.DataColumn
        
        Private columnh_entrega As Global.System.Data.DataColumn
        
        Private columnembalaje As Global.System.Data.DataColumn
        
        Private columndesc_embalaje As Global.System.Data.DataColumn
        
        Private columnmarca As Global.System.Data.DataColumn
        
        Private columndesc_mcia As Global.System.Data.DataColumn
        
        Private columnptda_mcia As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnpeso As Global.System.Data.DataColumn
        
        Private columnptda_cont As Global.System.Data.DataColumn
        
        Private columnnum_cont As Global.System.Data.DataColumn
        
        Private columnsello As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columncapacidad As Global.System.Data.DataColumn
        
        Private columncantidad_fact As Global.System.Data.DataColumn
        
        Private columnpeso_fact As Global.System.Data.DataColumn
        
        Private columnestado_fact As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MERCANCIAS"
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
        Public ReadOnly Property seleccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseleccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vid_exportacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvid_exportacion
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
        Public ReadOnly Property id_mciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property puertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpuerto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property navieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnaviera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ag_aduanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnag_aduanal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliente_facturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliente_facturar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rfc_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrfc_cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property f_zarpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_zarpe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property h_zarpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_zarpe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property f_entregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property h_entregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_entrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property embalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnembalaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_embalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_embalaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_mciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_mcia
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
        Public ReadOnly Property ptda_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptda_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property selloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property capacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cantidad_factColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad_fact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property peso_factColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpeso_fact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estado_factColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado_fact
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MERCANCIASRow
            Get
                Return CType(Me.Rows(index),MERCANCIASRow)
            End Get
        End Property
        
        Public Event MERCANCIASRowChanging As MERCANCIASRowChangeEventHandler
        
        Public Event MERCANCIASRowChanged As MERCANCIASRowChangeEventHandler
        
        Public Event MERCANCIASRowDeleting As MERCANCIASRowChangeEventHandler
        
        Public Event MERCANCIASRowDeleted As MERCANCIASRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMERCANCIASRow(ByVal row As MERCANCIASRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMERCANCIASRow( _
                    ByVal seleccion As String,  _
                    ByVal vid As String,  _
                    ByVal vid_exportacion As String,  _
                    ByVal buque As String,  _
                    ByVal nombre_buque As String,  _
                    ByVal tipo_maniobra As String,  _
                    ByVal id_mcia As String,  _
                    ByVal puerto As String,  _
                    ByVal naviera As String,  _
                    ByVal ag_aduanal As String,  _
                    ByVal cliente_facturar As String,  _
                    ByVal rfc_cliente As String,  _
                    ByVal f_zarpe As String,  _
                    ByVal h_zarpe As String,  _
                    ByVal f_entrega As String,  _
                    ByVal h_entrega As String,  _
                    ByVal embalaje As String,  _
                    ByVal desc_embalaje As String,  _
                    ByVal marca As String,  _
                    ByVal desc_mcia As String,  _
                    ByVal ptda_mcia As String,  _
                    ByVal cantidad As String,  _
                    ByVal peso As String,  _
                    ByVal ptda_cont As String,  _
                    ByVal num_cont As String,  _
                    ByVal sello As String,  _
                    ByVal estado As String,  _
                    ByVal capacidad As String,  _
                    ByVal cantidad_fact As String,  _
                    ByVal peso_fact As String,  _
                    ByVal estado_fact As String) As MERCANCIASRow
            Dim rowMERCANCIASRow As MERCANCIASRow = CType(Me.NewRow,MERCANCIASRow)
            Dim columnValuesArray() As Object = New Object() {seleccion, vid, vid_exportacion, buque, nombre_buque, tipo_maniobra, id_mcia, puerto, naviera, ag_aduanal, cliente_facturar, rfc_cliente, f_zarpe, h_zarpe, f_entrega, h_entrega, embalaje, desc_embalaje, marca, desc_mcia, ptda_mcia, cantidad, peso, ptda_cont, num_cont, sello, estado, capacidad, cantidad_fact, peso_fact, estado_fact}
            rowMERCANCIASRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMERCANCIASRow)
            Return rowMERCANCIASRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MERCANCIASDataTable = CType(MyBase.Clone,MERCANCIASDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MERCANCIASDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnseleccion = MyBase.Columns("seleccion")
            Me.columnvid = MyBase.Columns("vid")
            Me.columnvid_exportacion = MyBase.Columns("vid_exportacion")
            Me.columnbuque = MyBase.Columns("buque")
            Me.columnnombre_buque = MyBase.Columns("nombre_buque")
            Me.columntipo_maniobra = MyBase.Columns("tipo_maniobra")
            Me.columnid_mcia = MyBase.Columns("id_mcia")
            Me.columnpuerto = MyBase.Columns("puerto")
            Me.columnnaviera = MyBase.Columns("naviera")
            Me.columnag_aduanal = MyBase.Columns("ag_aduanal")
            Me.columncliente_facturar = MyBase.Columns("cliente_facturar")
            Me.columnrfc_cliente = MyBase.Columns("rfc_cliente")
            Me.columnf_zarpe = MyBase.Columns("f_zarpe")
            Me.columnh_zarpe = MyBase.Columns("h_zarpe")
            Me.columnf_entrega = MyBase.Columns("f_entrega")
            Me.columnh_entrega = MyBase.Columns("h_entrega")
            Me.columnembalaje = MyBase.Columns("embalaje")
            Me.columndesc_embalaje = MyBase.Columns("desc_embalaje")
            Me.columnmarca = MyBase.Columns("marca")
            Me.columndesc_mcia = MyBase.Columns("desc_mcia")
            Me.columnptda_mcia = MyBase.Columns("ptda_mcia")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnpeso = MyBase.Columns("peso")
            Me.columnptda_cont = MyBase.Columns("ptda_cont")
            Me.columnnum_cont = MyBase.Columns("num_cont")
            Me.columnsello = MyBase.Columns("sello")
            Me.columnestado = MyBase.Columns("estado")
            Me.columncapacidad = MyBase.Columns("capacidad")
            Me.columncantidad_fact = MyBase.Columns("cantidad_fact")
            Me.columnpeso_fact = MyBase.Columns("peso_fact")
            Me.columnestado_fact = MyBase.Columns("estado_fact")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnseleccion = New Global.System.Data.DataColumn("seleccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseleccion)
            Me.columnvid = New Global.System.Data.DataColumn("vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvid)
            Me.columnvid_exportacion = New Global.System.Data.DataColumn("vid_exportacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvid_exportacion)
            Me.columnbuque = New Global.System.Data.DataColumn("buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuque)
            Me.columnnombre_buque = New Global.System.Data.DataColumn("nombre_buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_buque)
            Me.columntipo_maniobra = New Global.System.Data.DataColumn("tipo_maniobra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_maniobra)
            Me.columnid_mcia = New Global.System.Data.DataColumn("id_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_mcia)
            Me.columnpuerto = New Global.System.Data.DataColumn("puerto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpuerto)
            Me.columnnaviera = New Global.System.Data.DataColumn("naviera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnaviera)
            Me.columnag_aduanal = New Global.System.Data.DataColumn("ag_aduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnag_aduanal)
            Me.columncliente_facturar = New Global.System.Data.DataColumn("cliente_facturar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_facturar)
            Me.columnrfc_cliente = New Global.System.Data.DataColumn("rfc_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrfc_cliente)
            Me.columnf_zarpe = New Global.System.Data.DataColumn("f_zarpe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_zarpe)
            Me.columnh_zarpe = New Global.System.Data.DataColumn("h_zarpe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_zarpe)
            Me.columnf_entrega = New Global.System.Data.DataColumn("f_entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_entrega)
            Me.columnh_entrega = New Global.System.Data.DataColumn("h_entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_entrega)
            Me.columnembalaje = New Global.System.Data.DataColumn("embalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnembalaje)
            Me.columndesc_embalaje = New Global.System.Data.DataColumn("desc_embalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_embalaje)
            Me.columnmarca = New Global.System.Data.DataColumn("marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarca)
            Me.columndesc_mcia = New Global.System.Data.DataColumn("desc_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_mcia)
            Me.columnptda_mcia = New Global.System.Data.DataColumn("ptda_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptda_mcia)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnpeso = New Global.System.Data.DataColumn("peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpeso)
            Me.columnptda_cont = New Global.System.Data.DataColumn("ptda_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptda_cont)
            Me.columnnum_cont = New Global.System.Data.DataColumn("num_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_cont)
            Me.columnsello = New Global.System.Data.DataColumn("sello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsello)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columncapacidad = New Global.System.Data.DataColumn("capacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncapacidad)
            Me.columncantidad_fact = New Global.System.Data.DataColumn("cantidad_fact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad_fact)
            Me.columnpeso_fact = New Global.System.Data.DataColumn("peso_fact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpeso_fact)
            Me.columnestado_fact = New Global.System.Data.DataColumn("estado_fact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado_fact)
            Me.columnseleccion.Caption = "?"
            Me.columnvid.Caption = "Viaje"
            Me.columnvid_exportacion.Caption = "Viaje Exp"
            Me.columnbuque.Caption = "ID Buque"
            Me.columnnombre_buque.Caption = "Nombre del Buque"
            Me.columntipo_maniobra.Caption = "Tipo de Maniobra"
            Me.columnid_mcia.Caption = "Conocimiento o Folio"
            Me.columnpuerto.Caption = "Puerto"
            Me.columnnaviera.Caption = "ID Naviera"
            Me.columnag_aduanal.Caption = "ID Ag_aduanal"
            Me.columncliente_facturar.Caption = "Cliente a Facturar"
            Me.columnrfc_cliente.Caption = "Rfc Cliente"
            Me.columnf_zarpe.Caption = "Fecha de Zarpe"
            Me.columnh_zarpe.Caption = "Hora de Zarpe"
            Me.columnf_entrega.Caption = "Fecha de Entrega"
            Me.columnh_entrega.Caption = "Hora de Entrega"
            Me.columnembalaje.Caption = "ID Embalaje"
            Me.columnmarca.Caption = "Marca"
            Me.columndesc_mcia.Caption = "Descripcion Mcia"
            Me.columnptda_mcia.Caption = "PtdaMcia"
            Me.columncantidad.Caption = "Cantidad"
            Me.columnpeso.Caption = "Peso (Kg)"
            Me.columnptda_cont.Caption = "PtdaCont"
            Me.columnnum_cont.Caption = "Contenedor"
            Me.columnsello.Caption = "Sello"
            Me.columnestado.Caption = "Estado"
            Me.columncapacidad.Caption = "Capacidad"
            Me.columnestado_fact.Caption = "Estado de Pago"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMERCANCIASRow() As MERCANCIASRow
            Return CType(Me.NewRow,MERCANCIASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MERCANCIASRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MERCANCIASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MERCANCIASRowChangedEvent) Is Nothing) Then
                RaiseEvent MERCANCIASRowChanged(Me, New MERCANCIASRowChangeEvent(CType(e.Row,MERCANCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MERCANCIASRowChangingEvent) Is Nothing) Then
                RaiseEvent MERCANCIASRowChanging(Me, New MERCANCIASRowChangeEvent(CType(e.Row,MERCANCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MERCANCIASRowDeletedEvent) Is Nothing) Then
                RaiseEvent MERCANCIASRowDeleted(Me, New MERCANCIASRowChangeEvent(CType(e.Row,MERCANCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MERCANCIASRowDeletingEvent) Is Nothing) Then
                RaiseEvent MERCANCIASRowDeleting(Me, New MERCANCIASRowChangeEvent(CType(e.Row,MERCANCIASRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMERCANCIASRow(ByVal row As MERCANCIASRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_edoCtaMercancia = New DS_edoCtaMercancia
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MERCANCIASDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class MERCANCIASRow
        Inherits Global.System.Data.DataRow
        
        Private tableMERCANCIAS As MERCANCIASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMERCANCIAS = CType(Me.Table,MERCANCIASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seleccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.seleccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'seleccion' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.seleccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.vidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.vidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid_exportacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.vid_exportacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid_exportacion' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.vid_exportacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'buque' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre_buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.nombre_buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre_buque' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.nombre_buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_maniobra' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.tipo_maniobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.id_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_mcia' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.id_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property puerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.puertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'puerto' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.puertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property naviera() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.navieraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'naviera' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.navieraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ag_aduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.ag_aduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ag_aduanal' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.ag_aduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliente_facturar() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.cliente_facturarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliente_facturar' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.cliente_facturarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rfc_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.rfc_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rfc_cliente' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.rfc_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_zarpe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.f_zarpeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'f_zarpe' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.f_zarpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h_zarpe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.h_zarpeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'h_zarpe' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.h_zarpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.f_entregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'f_entrega' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.f_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h_entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.h_entregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'h_entrega' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.h_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.embalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'embalaje' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.embalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.desc_embalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desc_embalaje' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.desc_embalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'marca' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.desc_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desc_mcia' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.desc_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.ptda_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptda_mcia' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.ptda_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.cantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.pesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'peso' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.pesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.ptda_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptda_cont' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.ptda_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.num_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'num_cont' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.num_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sello() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.selloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sello' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.selloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property capacidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.capacidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'capacidad' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.capacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cantidad_fact() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.cantidad_factColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad_fact' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.cantidad_factColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property peso_fact() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.peso_factColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'peso_fact' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.peso_factColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado_fact() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.estado_factColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado_fact' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.estado_factColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseleccionNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.seleccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseleccionNull()
            Me(Me.tableMERCANCIAS.seleccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvidNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.vidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvidNull()
            Me(Me.tableMERCANCIAS.vidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvid_exportacionNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.vid_exportacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvid_exportacionNull()
            Me(Me.tableMERCANCIAS.vid_exportacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbuqueNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbuqueNull()
            Me(Me.tableMERCANCIAS.buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnombre_buqueNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.nombre_buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnombre_buqueNull()
            Me(Me.tableMERCANCIAS.nombre_buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableMERCANCIAS.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.id_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mciaNull()
            Me(Me.tableMERCANCIAS.id_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspuertoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.puertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpuertoNull()
            Me(Me.tableMERCANCIAS.puertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnavieraNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.navieraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnavieraNull()
            Me(Me.tableMERCANCIAS.navieraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isag_aduanalNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.ag_aduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setag_aduanalNull()
            Me(Me.tableMERCANCIAS.ag_aduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscliente_facturarNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.cliente_facturarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcliente_facturarNull()
            Me(Me.tableMERCANCIAS.cliente_facturarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrfc_clienteNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.rfc_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrfc_clienteNull()
            Me(Me.tableMERCANCIAS.rfc_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_zarpeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.f_zarpeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_zarpeNull()
            Me(Me.tableMERCANCIAS.f_zarpeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish_zarpeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.h_zarpeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth_zarpeNull()
            Me(Me.tableMERCANCIAS.h_zarpeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_entregaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.f_entregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_entregaNull()
            Me(Me.tableMERCANCIAS.f_entregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish_entregaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.h_entregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth_entregaNull()
            Me(Me.tableMERCANCIAS.h_entregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsembalajeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.embalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetembalajeNull()
            Me(Me.tableMERCANCIAS.embalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdesc_embalajeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.desc_embalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdesc_embalajeNull()
            Me(Me.tableMERCANCIAS.desc_embalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmarcaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.marcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmarcaNull()
            Me(Me.tableMERCANCIAS.marcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdesc_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.desc_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdesc_mciaNull()
            Me(Me.tableMERCANCIAS.desc_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.ptda_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_mciaNull()
            Me(Me.tableMERCANCIAS.ptda_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscantidadNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.cantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcantidadNull()
            Me(Me.tableMERCANCIAS.cantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspesoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.pesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpesoNull()
            Me(Me.tableMERCANCIAS.pesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_contNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.ptda_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_contNull()
            Me(Me.tableMERCANCIAS.ptda_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_contNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.num_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_contNull()
            Me(Me.tableMERCANCIAS.num_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsselloNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.selloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetselloNull()
            Me(Me.tableMERCANCIAS.selloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tableMERCANCIAS.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapacidadNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.capacidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapacidadNull()
            Me(Me.tableMERCANCIAS.capacidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscantidad_factNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.cantidad_factColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcantidad_factNull()
            Me(Me.tableMERCANCIAS.cantidad_factColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispeso_factNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.peso_factColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpeso_factNull()
            Me(Me.tableMERCANCIAS.peso_factColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isestado_factNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.estado_factColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setestado_factNull()
            Me(Me.tableMERCANCIAS.estado_factColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MERCANCIASRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MERCANCIASRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MERCANCIASRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MERCANCIASRow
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
