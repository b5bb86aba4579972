'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_edoCtaCobro"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DS_edoCtaCobro
    Inherits Global.System.Data.DataSet
    
    Private tableMERCANCIA_EDOCTA As MERCANCIA_EDOCTADataTable
    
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
            If (Not (ds.Tables("MERCANCIA_EDOCTA")) Is Nothing) Then
                MyBase.Tables.Add(New MERCANCIA_EDOCTADataTable(ds.Tables("MERCANCIA_EDOCTA")))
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
    Public ReadOnly Property MERCANCIA_EDOCTA() As MERCANCIA_EDOCTADataTable
        Get
            Return Me.tableMERCANCIA_EDOCTA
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
        Dim cln As DS_edoCtaCobro = CType(MyBase.Clone,DS_edoCtaCobro)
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
            If (Not (ds.Tables("MERCANCIA_EDOCTA")) Is Nothing) Then
                MyBase.Tables.Add(New MERCANCIA_EDOCTADataTable(ds.Tables("MERCANCIA_EDOCTA")))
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
        Me.tableMERCANCIA_EDOCTA = CType(MyBase.Tables("MERCANCIA_EDOCTA"),MERCANCIA_EDOCTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableMERCANCIA_EDOCTA) Is Nothing) Then
                Me.tableMERCANCIA_EDOCTA.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_edoCtaCobro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_edoCtaCobro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMERCANCIA_EDOCTA = New MERCANCIA_EDOCTADataTable()
        MyBase.Tables.Add(Me.tableMERCANCIA_EDOCTA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMERCANCIA_EDOCTA() As Boolean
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
        Dim ds As DS_edoCtaCobro = New DS_edoCtaCobro()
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
    
    Public Delegate Sub MERCANCIA_EDOCTARowChangeEventHandler(ByVal sender As Object, ByVal e As MERCANCIA_EDOCTARowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MERCANCIA_EDOCTADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_edoCuenta As Global.System.Data.DataColumn
        
        Private columntipo_servicio As Global.System.Data.DataColumn
        
        Private columnobservaciones As Global.System.Data.DataColumn
        
        Private columnneto As Global.System.Data.DataColumn
        
        Private columnsubtotal As Global.System.Data.DataColumn
        
        Private columniva As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columninteres_1 As Global.System.Data.DataColumn
        
        Private columninteres_2 As Global.System.Data.DataColumn
        
        Private columninteres_3 As Global.System.Data.DataColumn
        
        Private columndescuento_1 As Global.System.Data.DataColumn
        
        Private columndescuento_2 As Global.System.Data.DataColumn
        
        Private columndescuento_3 As Global.System.Data.DataColumn
        
        Private columnimporte_1 As Global.System.Data.DataColumn
        
        Private columnimporte_2 As Global.System.Data.DataColumn
        
        Private columnimporte_3 As Global.System.Data.DataColumn
        
        Private columntarifa As Global.System.Data.DataColumn
        
        Private columnfecha_calculo As Global.System.Data.DataColumn
        
        Private columnfecha_tarifa As Global.System.Data.DataColumn
        
        Private columnvid As Global.System.Data.DataColumn
        
        Private columnvid_exportacion As Global.System.Data.DataColumn
        
        Private columnbuque As Global.System.Data.DataColumn
        
        Private columnnombre_buque As Global.System.Data.DataColumn
        
        Private columntipo_maniobra As Global.System.Data.DataColumn
        
        Private columnpuerto As Global.System.Data.DataColumn
        
        Private columnid_mcia As Global.System.Data.DataColumn
        
        Private columnnaviera As Global.System.Data.DataColumn
        
        Private columnag_aduanal As Global.System.Data.DataColumn
        
        Private columncliente_facturar As Global.System.Data.DataColumn
        
        Private columnrfc_cliente As Global.System.Data.DataColumn
        
        Private columnf_zarpe As Global.System.Data.DataColumn
        
        Private columnh_zarpe As Global.System.Data.DataColumn
        
        Private columnf_entrega As Global.System.Data.DataColumn
        
        Private columnh_entrega As Global.System.Data.DataColumn
        
        Private columnmarca As Global.System.Data.DataColumn
        
        Private columndesc_mcia As Global.System.Data.DataColumn
        
        Private columnembalaje As Global.System.Data.DataColumn
        
        Private columnptda_mcia As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnpeso As Global.System.Data.DataColumn
        
        Private columnptda_cont As Global.System.Data.DataColumn
        
        Private columnnum_cont As Global.System.Data.DataColumn
        
        Private columnsello As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columncapacidad As Global.System.Data.DataColumn
        
        Private columncantidad_real As Global.System.Data.DataColumn
        
        Private columnpeso_real As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MERCANCIA_EDOCTA"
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
        Public ReadOnly Property id_edoCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_edoCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipo_servicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_servicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property observacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property netoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnneto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property subtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interes_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninteres_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interes_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninteres_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interes_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninteres_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descuento_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescuento_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descuento_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescuento_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descuento_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescuento_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importe_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importe_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importe_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntarifa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_calculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_calculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_tarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_tarifa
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
        Public ReadOnly Property embalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnembalaje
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
        Public ReadOnly Property cantidad_realColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad_real
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property peso_realColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpeso_real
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MERCANCIA_EDOCTARow
            Get
                Return CType(Me.Rows(index),MERCANCIA_EDOCTARow)
            End Get
        End Property
        
        Public Event MERCANCIA_EDOCTARowChanging As MERCANCIA_EDOCTARowChangeEventHandler
        
        Public Event MERCANCIA_EDOCTARowChanged As MERCANCIA_EDOCTARowChangeEventHandler
        
        Public Event MERCANCIA_EDOCTARowDeleting As MERCANCIA_EDOCTARowChangeEventHandler
        
        Public Event MERCANCIA_EDOCTARowDeleted As MERCANCIA_EDOCTARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMERCANCIA_EDOCTARow(ByVal row As MERCANCIA_EDOCTARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMERCANCIA_EDOCTARow(ByVal id_edoCuenta As String, ByVal tipo_servicio As String, ByVal observaciones As String, ByVal neto As String, ByVal subtotal As String, ByVal iva As String, ByVal total As String, ByVal interes_1 As String, ByVal interes_2 As String, ByVal interes_3 As String, ByVal descuento_1 As String, ByVal descuento_2 As String, ByVal descuento_3 As String, ByVal importe_1 As String, ByVal importe_2 As String, ByVal importe_3 As String, ByVal tarifa As String, ByVal fecha_calculo As String, ByVal fecha_tarifa As String, ByVal vid As String, ByVal vid_exportacion As String, ByVal buque As String, ByVal nombre_buque As String, ByVal tipo_maniobra As String, ByVal puerto As String, ByVal id_mcia As String, ByVal naviera As String, ByVal ag_aduanal As String, ByVal cliente_facturar As String, ByVal rfc_cliente As String, ByVal f_zarpe As String, ByVal h_zarpe As String, ByVal f_entrega As String, ByVal h_entrega As String, ByVal marca As String, ByVal desc_mcia As String, ByVal embalaje As String, ByVal ptda_mcia As String, ByVal cantidad As String, ByVal peso As String, ByVal ptda_cont As String, ByVal num_cont As String, ByVal sello As String, ByVal estado As String, ByVal capacidad As String, ByVal cantidad_real As String, ByVal peso_real As String) As MERCANCIA_EDOCTARow
            Dim rowMERCANCIA_EDOCTARow As MERCANCIA_EDOCTARow = CType(Me.NewRow,MERCANCIA_EDOCTARow)
            Dim columnValuesArray() As Object = New Object() {id_edoCuenta, tipo_servicio, observaciones, neto, subtotal, iva, total, interes_1, interes_2, interes_3, descuento_1, descuento_2, descuento_3, importe_1, importe_2, importe_3, tarifa, fecha_calculo, fecha_tarifa, vid, vid_exportacion, buque, nombre_buque, tipo_maniobra, puerto, id_mcia, naviera, ag_aduanal, cliente_facturar, rfc_cliente, f_zarpe, h_zarpe, f_entrega, h_entrega, marca, desc_mcia, embalaje, ptda_mcia, cantidad, peso, ptda_cont, num_cont, sello, estado, capacidad, cantidad_real, peso_real}
            rowMERCANCIA_EDOCTARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMERCANCIA_EDOCTARow)
            Return rowMERCANCIA_EDOCTARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MERCANCIA_EDOCTADataTable = CType(MyBase.Clone,MERCANCIA_EDOCTADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MERCANCIA_EDOCTADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_edoCuenta = MyBase.Columns("id_edoCuenta")
            Me.columntipo_servicio = MyBase.Columns("tipo_servicio")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnneto = MyBase.Columns("neto")
            Me.columnsubtotal = MyBase.Columns("subtotal")
            Me.columniva = MyBase.Columns("iva")
            Me.columntotal = MyBase.Columns("total")
            Me.columninteres_1 = MyBase.Columns("interes_1")
            Me.columninteres_2 = MyBase.Columns("interes_2")
            Me.columninteres_3 = MyBase.Columns("interes_3")
            Me.columndescuento_1 = MyBase.Columns("descuento_1")
            Me.columndescuento_2 = MyBase.Columns("descuento_2")
            Me.columndescuento_3 = MyBase.Columns("descuento_3")
            Me.columnimporte_1 = MyBase.Columns("importe_1")
            Me.columnimporte_2 = MyBase.Columns("importe_2")
            Me.columnimporte_3 = MyBase.Columns("importe_3")
            Me.columntarifa = MyBase.Columns("tarifa")
            Me.columnfecha_calculo = MyBase.Columns("fecha_calculo")
            Me.columnfecha_tarifa = MyBase.Columns("fecha_tarifa")
            Me.columnvid = MyBase.Columns("vid")
            Me.columnvid_exportacion = MyBase.Columns("vid_exportacion")
            Me.columnbuque = MyBase.Columns("buque")
            Me.columnnombre_buque = MyBase.Columns("nombre_buque")
            Me.columntipo_maniobra = MyBase.Columns("tipo_maniobra")
            Me.columnpuerto = MyBase.Columns("puerto")
            Me.columnid_mcia = MyBase.Columns("id_mcia")
            Me.columnnaviera = MyBase.Columns("naviera")
            Me.columnag_aduanal = MyBase.Columns("ag_aduanal")
            Me.columncliente_facturar = MyBase.Columns("cliente_facturar")
            Me.columnrfc_cliente = MyBase.Columns("rfc_cliente")
            Me.columnf_zarpe = MyBase.Columns("f_zarpe")
            Me.columnh_zarpe = MyBase.Columns("h_zarpe")
            Me.columnf_entrega = MyBase.Columns("f_entrega")
            Me.columnh_entrega = MyBase.Columns("h_entrega")
            Me.columnmarca = MyBase.Columns("marca")
            Me.columndesc_mcia = MyBase.Columns("desc_mcia")
            Me.columnembalaje = MyBase.Columns("embalaje")
            Me.columnptda_mcia = MyBase.Columns("ptda_mcia")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnpeso = MyBase.Columns("peso")
            Me.columnptda_cont = MyBase.Columns("ptda_cont")
            Me.columnnum_cont = MyBase.Columns("num_cont")
            Me.columnsello = MyBase.Columns("sello")
            Me.columnestado = MyBase.Columns("estado")
            Me.columncapacidad = MyBase.Columns("capacidad")
            Me.columncantidad_real = MyBase.Columns("cantidad_real")
            Me.columnpeso_real = MyBase.Columns("peso_real")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_edoCuenta = New Global.System.Data.DataColumn("id_edoCuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_edoCuenta)
            Me.columntipo_servicio = New Global.System.Data.DataColumn("tipo_servicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_servicio)
            Me.columnobservaciones = New Global.System.Data.DataColumn("observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columnneto = New Global.System.Data.DataColumn("neto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnneto)
            Me.columnsubtotal = New Global.System.Data.DataColumn("subtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtotal)
            Me.columniva = New Global.System.Data.DataColumn("iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columninteres_1 = New Global.System.Data.DataColumn("interes_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninteres_1)
            Me.columninteres_2 = New Global.System.Data.DataColumn("interes_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninteres_2)
            Me.columninteres_3 = New Global.System.Data.DataColumn("interes_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninteres_3)
            Me.columndescuento_1 = New Global.System.Data.DataColumn("descuento_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescuento_1)
            Me.columndescuento_2 = New Global.System.Data.DataColumn("descuento_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescuento_2)
            Me.columndescuento_3 = New Global.System.Data.DataColumn("descuento_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescuento_3)
            Me.columnimporte_1 = New Global.System.Data.DataColumn("importe_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_1)
            Me.columnimporte_2 = New Global.System.Data.DataColumn("importe_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_2)
            Me.columnimporte_3 = New Global.System.Data.DataColumn("importe_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_3)
            Me.columntarifa = New Global.System.Data.DataColumn("tarifa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarifa)
            Me.columnfecha_calculo = New Global.System.Data.DataColumn("fecha_calculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_calculo)
            Me.columnfecha_tarifa = New Global.System.Data.DataColumn("fecha_tarifa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_tarifa)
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
            Me.columnpuerto = New Global.System.Data.DataColumn("puerto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpuerto)
            Me.columnid_mcia = New Global.System.Data.DataColumn("id_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_mcia)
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
            Me.columnmarca = New Global.System.Data.DataColumn("marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarca)
            Me.columndesc_mcia = New Global.System.Data.DataColumn("desc_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_mcia)
            Me.columnembalaje = New Global.System.Data.DataColumn("embalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnembalaje)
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
            Me.columncantidad_real = New Global.System.Data.DataColumn("cantidad_real", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad_real)
            Me.columnpeso_real = New Global.System.Data.DataColumn("peso_real", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpeso_real)
            Me.columntipo_servicio.Caption = "Tipo Servicio"
            Me.columnobservaciones.Caption = "Observaciones"
            Me.columnneto.Caption = "Neto"
            Me.columnsubtotal.Caption = "Subtotal"
            Me.columniva.Caption = "Iva"
            Me.columntotal.Caption = "Total"
            Me.columninteres_1.Caption = "Interes_1"
            Me.columninteres_2.Caption = "Interes_2"
            Me.columninteres_3.Caption = "Interes_3"
            Me.columndescuento_1.Caption = "Descuento_1"
            Me.columndescuento_2.Caption = "Descuento_2"
            Me.columndescuento_3.Caption = "Descuento_3"
            Me.columnimporte_1.Caption = "Importe_1"
            Me.columnimporte_2.Caption = "Importe_2"
            Me.columnimporte_3.Caption = "Importe_3"
            Me.columntarifa.Caption = "Tarifa"
            Me.columnfecha_calculo.Caption = "Fecha de Cálculo"
            Me.columnfecha_tarifa.Caption = "Fecha de Tarifa"
            Me.columnvid.Caption = "Viaje"
            Me.columnvid_exportacion.Caption = "Viaje Exp"
            Me.columnbuque.Caption = "ID Buque"
            Me.columnnombre_buque.Caption = "Nombre del Buque"
            Me.columntipo_maniobra.Caption = "Tipo de Maniobra"
            Me.columnpuerto.Caption = "Puerto"
            Me.columnid_mcia.Caption = "Conocimiento o Folio"
            Me.columnnaviera.Caption = "ID Naviera"
            Me.columnag_aduanal.Caption = "ID Ag_aduanal"
            Me.columncliente_facturar.Caption = "Cliente Facturar"
            Me.columnrfc_cliente.Caption = "Rfc Cliente"
            Me.columnf_zarpe.Caption = "Fecha de Zarpe"
            Me.columnh_zarpe.Caption = "Hora de Zarpe"
            Me.columnf_entrega.Caption = "Fecha Entrada"
            Me.columnh_entrega.Caption = "Hora Entrada"
            Me.columnmarca.Caption = "Marca"
            Me.columndesc_mcia.Caption = "Descripcion Mcia"
            Me.columnembalaje.Caption = "ID Embalaje"
            Me.columnptda_mcia.Caption = "PtdaMcia"
            Me.columncantidad.Caption = "Cantidad"
            Me.columnpeso.Caption = "Peso (Kg)"
            Me.columnptda_cont.Caption = "PtdaCont"
            Me.columnnum_cont.Caption = "Contenedor"
            Me.columnsello.Caption = "Sello"
            Me.columnestado.Caption = "Estado"
            Me.columncapacidad.Caption = "Capacidad"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMERCANCIA_EDOCTARow() As MERCANCIA_EDOCTARow
            Return CType(Me.NewRow,MERCANCIA_EDOCTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MERCANCIA_EDOCTARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MERCANCIA_EDOCTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MERCANCIA_EDOCTARowChangedEvent) Is Nothing) Then
                RaiseEvent MERCANCIA_EDOCTARowChanged(Me, New MERCANCIA_EDOCTARowChangeEvent(CType(e.Row,MERCANCIA_EDOCTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MERCANCIA_EDOCTARowChangingEvent) Is Nothing) Then
                RaiseEvent MERCANCIA_EDOCTARowChanging(Me, New MERCANCIA_EDOCTARowChangeEvent(CType(e.Row,MERCANCIA_EDOCTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MERCANCIA_EDOCTARowDeletedEvent) Is Nothing) Then
                RaiseEvent MERCANCIA_EDOCTARowDeleted(Me, New MERCANCIA_EDOCTARowChangeEvent(CType(e.Row,MERCANCIA_EDOCTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MERCANCIA_EDOCTARowDeletingEvent) Is Nothing) Then
                RaiseEvent MERCANCIA_EDOCTARowDeleting(Me, New MERCANCIA_EDOCTARowChangeEvent(CType(e.Row,MERCANCIA_EDOCTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMERCANCIA_EDOCTARow(ByVal row As MERCANCIA_EDOCTARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_edoCtaCobro = New DS_edoCtaCobro()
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
            attribute2.FixedValue = "MERCANCIA_EDOCTADataTable"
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
    Partial Public Class MERCANCIA_EDOCTARow
        Inherits Global.System.Data.DataRow
        
        Private tableMERCANCIA_EDOCTA As MERCANCIA_EDOCTADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMERCANCIA_EDOCTA = CType(Me.Table,MERCANCIA_EDOCTADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_edoCuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.id_edoCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_edoCuenta' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.id_edoCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_servicio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.tipo_servicioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_servicio' de la tabla 'MERCANCIA_EDOCTA' es DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.tipo_servicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'MERCANCIA_EDOCTA' es DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.observacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property neto() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.netoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'neto' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.netoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.subtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.subtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iva' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.totalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'total' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interes_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.interes_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'interes_1' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.interes_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interes_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.interes_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'interes_2' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.interes_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interes_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.interes_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'interes_3' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.interes_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descuento_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.descuento_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descuento_1' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.descuento_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descuento_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.descuento_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descuento_2' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.descuento_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descuento_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.descuento_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descuento_3' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.descuento_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.importe_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe_1' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.importe_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.importe_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe_2' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.importe_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.importe_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe_3' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.importe_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tarifa() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.tarifaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tarifa' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.tarifaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_calculo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.fecha_calculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_calculo' de la tabla 'MERCANCIA_EDOCTA' es DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.fecha_calculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_tarifa() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.fecha_tarifaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_tarifa' de la tabla 'MERCANCIA_EDOCTA' es DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.fecha_tarifaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.vidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.vidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid_exportacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.vid_exportacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid_exportacion' de la tabla 'MERCANCIA_EDOCTA' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.vid_exportacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'buque' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre_buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.nombre_buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre_buque' de la tabla 'MERCANCIA_EDOCTA' es DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.nombre_buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_maniobra' de la tabla 'MERCANCIA_EDOCTA' es DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.tipo_maniobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property puerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.puertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'puerto' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.puertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.id_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_mcia' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.id_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property naviera() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.navieraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'naviera' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.navieraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ag_aduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.ag_aduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ag_aduanal' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.ag_aduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliente_facturar() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.cliente_facturarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliente_facturar' de la tabla 'MERCANCIA_EDOCTA' es D"& _ 
                            "BNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.cliente_facturarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rfc_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.rfc_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rfc_cliente' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.rfc_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_zarpe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.f_zarpeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'f_zarpe' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.f_zarpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h_zarpe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.h_zarpeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'h_zarpe' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.h_zarpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.f_entregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'f_entrega' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.f_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h_entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.h_entregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'h_entrega' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.h_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'marca' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.desc_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desc_mcia' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.desc_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.embalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'embalaje' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.embalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.ptda_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptda_mcia' de la tabla 'MERCANCIA_EDOCTA' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.ptda_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.cantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.pesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'peso' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.pesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.ptda_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptda_cont' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.ptda_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.num_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'num_cont' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.num_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sello() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.selloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sello' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.selloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property capacidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.capacidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'capacidad' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.capacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cantidad_real() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.cantidad_realColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad_real' de la tabla 'MERCANCIA_EDOCTA' es DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.cantidad_realColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property peso_real() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIA_EDOCTA.peso_realColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'peso_real' de la tabla 'MERCANCIA_EDOCTA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIA_EDOCTA.peso_realColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_edoCuentaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.id_edoCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_edoCuentaNull()
            Me(Me.tableMERCANCIA_EDOCTA.id_edoCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_servicioNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.tipo_servicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_servicioNull()
            Me(Me.tableMERCANCIA_EDOCTA.tipo_servicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.observacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobservacionesNull()
            Me(Me.tableMERCANCIA_EDOCTA.observacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnetoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.netoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnetoNull()
            Me(Me.tableMERCANCIA_EDOCTA.netoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubtotalNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.subtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubtotalNull()
            Me(Me.tableMERCANCIA_EDOCTA.subtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivaNull()
            Me(Me.tableMERCANCIA_EDOCTA.ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableMERCANCIA_EDOCTA.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinteres_1Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.interes_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinteres_1Null()
            Me(Me.tableMERCANCIA_EDOCTA.interes_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinteres_2Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.interes_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinteres_2Null()
            Me(Me.tableMERCANCIA_EDOCTA.interes_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinteres_3Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.interes_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinteres_3Null()
            Me(Me.tableMERCANCIA_EDOCTA.interes_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescuento_1Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.descuento_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescuento_1Null()
            Me(Me.tableMERCANCIA_EDOCTA.descuento_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescuento_2Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.descuento_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescuento_2Null()
            Me(Me.tableMERCANCIA_EDOCTA.descuento_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescuento_3Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.descuento_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescuento_3Null()
            Me(Me.tableMERCANCIA_EDOCTA.descuento_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimporte_1Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.importe_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimporte_1Null()
            Me(Me.tableMERCANCIA_EDOCTA.importe_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimporte_2Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.importe_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimporte_2Null()
            Me(Me.tableMERCANCIA_EDOCTA.importe_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimporte_3Null() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.importe_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimporte_3Null()
            Me(Me.tableMERCANCIA_EDOCTA.importe_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstarifaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.tarifaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettarifaNull()
            Me(Me.tableMERCANCIA_EDOCTA.tarifaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_calculoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.fecha_calculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_calculoNull()
            Me(Me.tableMERCANCIA_EDOCTA.fecha_calculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_tarifaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.fecha_tarifaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_tarifaNull()
            Me(Me.tableMERCANCIA_EDOCTA.fecha_tarifaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvidNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.vidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvidNull()
            Me(Me.tableMERCANCIA_EDOCTA.vidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvid_exportacionNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.vid_exportacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvid_exportacionNull()
            Me(Me.tableMERCANCIA_EDOCTA.vid_exportacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbuqueNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbuqueNull()
            Me(Me.tableMERCANCIA_EDOCTA.buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnombre_buqueNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.nombre_buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnombre_buqueNull()
            Me(Me.tableMERCANCIA_EDOCTA.nombre_buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableMERCANCIA_EDOCTA.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspuertoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.puertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpuertoNull()
            Me(Me.tableMERCANCIA_EDOCTA.puertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.id_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mciaNull()
            Me(Me.tableMERCANCIA_EDOCTA.id_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnavieraNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.navieraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnavieraNull()
            Me(Me.tableMERCANCIA_EDOCTA.navieraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isag_aduanalNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.ag_aduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setag_aduanalNull()
            Me(Me.tableMERCANCIA_EDOCTA.ag_aduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscliente_facturarNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.cliente_facturarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcliente_facturarNull()
            Me(Me.tableMERCANCIA_EDOCTA.cliente_facturarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrfc_clienteNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.rfc_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrfc_clienteNull()
            Me(Me.tableMERCANCIA_EDOCTA.rfc_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_zarpeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.f_zarpeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_zarpeNull()
            Me(Me.tableMERCANCIA_EDOCTA.f_zarpeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish_zarpeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.h_zarpeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth_zarpeNull()
            Me(Me.tableMERCANCIA_EDOCTA.h_zarpeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_entregaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.f_entregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_entregaNull()
            Me(Me.tableMERCANCIA_EDOCTA.f_entregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish_entregaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.h_entregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth_entregaNull()
            Me(Me.tableMERCANCIA_EDOCTA.h_entregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmarcaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.marcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmarcaNull()
            Me(Me.tableMERCANCIA_EDOCTA.marcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdesc_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.desc_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdesc_mciaNull()
            Me(Me.tableMERCANCIA_EDOCTA.desc_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsembalajeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.embalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetembalajeNull()
            Me(Me.tableMERCANCIA_EDOCTA.embalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.ptda_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_mciaNull()
            Me(Me.tableMERCANCIA_EDOCTA.ptda_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscantidadNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.cantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcantidadNull()
            Me(Me.tableMERCANCIA_EDOCTA.cantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspesoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.pesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpesoNull()
            Me(Me.tableMERCANCIA_EDOCTA.pesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_contNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.ptda_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_contNull()
            Me(Me.tableMERCANCIA_EDOCTA.ptda_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_contNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.num_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_contNull()
            Me(Me.tableMERCANCIA_EDOCTA.num_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsselloNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.selloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetselloNull()
            Me(Me.tableMERCANCIA_EDOCTA.selloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tableMERCANCIA_EDOCTA.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapacidadNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.capacidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapacidadNull()
            Me(Me.tableMERCANCIA_EDOCTA.capacidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscantidad_realNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.cantidad_realColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcantidad_realNull()
            Me(Me.tableMERCANCIA_EDOCTA.cantidad_realColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispeso_realNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIA_EDOCTA.peso_realColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpeso_realNull()
            Me(Me.tableMERCANCIA_EDOCTA.peso_realColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MERCANCIA_EDOCTARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MERCANCIA_EDOCTARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MERCANCIA_EDOCTARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MERCANCIA_EDOCTARow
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
