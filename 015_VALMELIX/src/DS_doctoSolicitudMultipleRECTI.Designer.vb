'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_doctoSolicitudMultipleRECTI"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DS_doctoSolicitudMultipleRECTI
    Inherits Global.System.Data.DataSet
    
    Private tableSOLMULTIPLE_ORIGEN As SOLMULTIPLE_ORIGENDataTable
    
    Private tableSOLMULTIPLE_CARGA_ORIGEN As SOLMULTIPLE_CARGA_ORIGENDataTable
    
    Private relationFK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("SOLMULTIPLE_ORIGEN")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLE_ORIGENDataTable(ds.Tables("SOLMULTIPLE_ORIGEN")))
            End If
            If (Not (ds.Tables("SOLMULTIPLE_CARGA_ORIGEN")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLE_CARGA_ORIGENDataTable(ds.Tables("SOLMULTIPLE_CARGA_ORIGEN")))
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
    Public ReadOnly Property SOLMULTIPLE_ORIGEN() As SOLMULTIPLE_ORIGENDataTable
        Get
            Return Me.tableSOLMULTIPLE_ORIGEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLMULTIPLE_CARGA_ORIGEN() As SOLMULTIPLE_CARGA_ORIGENDataTable
        Get
            Return Me.tableSOLMULTIPLE_CARGA_ORIGEN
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
        Dim cln As DS_doctoSolicitudMultipleRECTI = CType(MyBase.Clone,DS_doctoSolicitudMultipleRECTI)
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
            If (Not (ds.Tables("SOLMULTIPLE_ORIGEN")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLE_ORIGENDataTable(ds.Tables("SOLMULTIPLE_ORIGEN")))
            End If
            If (Not (ds.Tables("SOLMULTIPLE_CARGA_ORIGEN")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLE_CARGA_ORIGENDataTable(ds.Tables("SOLMULTIPLE_CARGA_ORIGEN")))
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
        Me.tableSOLMULTIPLE_ORIGEN = CType(MyBase.Tables("SOLMULTIPLE_ORIGEN"),SOLMULTIPLE_ORIGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLE_ORIGEN) Is Nothing) Then
                Me.tableSOLMULTIPLE_ORIGEN.InitVars
            End If
        End If
        Me.tableSOLMULTIPLE_CARGA_ORIGEN = CType(MyBase.Tables("SOLMULTIPLE_CARGA_ORIGEN"),SOLMULTIPLE_CARGA_ORIGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLE_CARGA_ORIGEN) Is Nothing) Then
                Me.tableSOLMULTIPLE_CARGA_ORIGEN.InitVars
            End If
        End If
        Me.relationFK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN = Me.Relations("FK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_doctoSolicitudMultipleRECTI"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_doctoSolicitudMultipleRECTI.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSOLMULTIPLE_ORIGEN = New SOLMULTIPLE_ORIGENDataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLE_ORIGEN)
        Me.tableSOLMULTIPLE_CARGA_ORIGEN = New SOLMULTIPLE_CARGA_ORIGENDataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLE_CARGA_ORIGEN)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE_ORIGEN.NidColumn}, New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE_CARGA_ORIGEN.NidSolMultipleColumn})
        Me.tableSOLMULTIPLE_CARGA_ORIGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN = New Global.System.Data.DataRelation("FK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE_ORIGEN.NidColumn}, New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE_CARGA_ORIGEN.NidSolMultipleColumn}, false)
        Me.Relations.Add(Me.relationFK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSOLMULTIPLE_ORIGEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSOLMULTIPLE_CARGA_ORIGEN() As Boolean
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
        Dim ds As DS_doctoSolicitudMultipleRECTI = New DS_doctoSolicitudMultipleRECTI()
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
    
    Public Delegate Sub SOLMULTIPLE_ORIGENRowChangeEventHandler(ByVal sender As Object, ByVal e As SOLMULTIPLE_ORIGENRowChangeEvent)
    
    Public Delegate Sub SOLMULTIPLE_CARGA_ORIGENRowChangeEventHandler(ByVal sender As Object, ByVal e As SOLMULTIPLE_CARGA_ORIGENRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SOLMULTIPLE_ORIGENDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNid As Global.System.Data.DataColumn
        
        Private columnNidDocumento As Global.System.Data.DataColumn
        
        Private columnTipo_Maniobra As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnFecha_Solicitud As Global.System.Data.DataColumn
        
        Private columnPuerto_Destino As Global.System.Data.DataColumn
        
        Private columnPuerto_Descarga As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnPatente As Global.System.Data.DataColumn
        
        Private columnFolio_Entrada As Global.System.Data.DataColumn
        
        Private columnFecha_Entrada As Global.System.Data.DataColumn
        
        Private columnFecha_Rectificacion As Global.System.Data.DataColumn
        
        Private columnFolio_Programacion As Global.System.Data.DataColumn
        
        Private columnFecha_Programacion As Global.System.Data.DataColumn
        
        Private columnPedimento As Global.System.Data.DataColumn
        
        Private columnRegimen As Global.System.Data.DataColumn
        
        Private columnFEta As Global.System.Data.DataColumn
        
        Private columnBooking As Global.System.Data.DataColumn
        
        Private columnVid As Global.System.Data.DataColumn
        
        Private columnId_Mcia As Global.System.Data.DataColumn
        
        Private columnRegistro As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnRfc As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCiudad As Global.System.Data.DataColumn
        
        Private columnCP As Global.System.Data.DataColumn
        
        Private columnLinea_Trans As Global.System.Data.DataColumn
        
        Private columnChofer As Global.System.Data.DataColumn
        
        Private columnPlacas As Global.System.Data.DataColumn
        
        Private columnNo_Economico As Global.System.Data.DataColumn
        
        Private columnNo_Licencia As Global.System.Data.DataColumn
        
        Private columnIDRecinto_Desde As Global.System.Data.DataColumn
        
        Private columnIDRecinto_Hasta As Global.System.Data.DataColumn
        
        Private columnRfc_Responsable As Global.System.Data.DataColumn
        
        Private columnNombre_Responsable As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        Private columnModificoLlavesPrimarias As Global.System.Data.DataColumn
        
        Private columnModificoCarga As Global.System.Data.DataColumn
        
        Private columnModificoContenedores As Global.System.Data.DataColumn
        
        Private columnModificoVehiculos As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLMULTIPLE_ORIGEN"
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
        Public ReadOnly Property NidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NidDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNidDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tipo_ManiobraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Maniobra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_SolicitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Solicitud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Puerto_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Destino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Puerto_DescargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Descarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Folio_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio_Entrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Entrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_RectificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Rectificacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Folio_ProgramacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio_Programacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_ProgramacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Programacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PedimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BookingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBooking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Id_MciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RfcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CiudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCiudad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Linea_TransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Trans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChoferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChofer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property No_EconomicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Economico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property No_LicenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Licencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDRecinto_DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDRecinto_Desde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDRecinto_HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDRecinto_Hasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rfc_ResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfc_Responsable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_ResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Responsable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificoLlavesPrimariasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificoLlavesPrimarias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificoCargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificoCarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificoContenedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificoContenedores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModificoVehiculosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificoVehiculos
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLE_ORIGENRow
            Get
                Return CType(Me.Rows(index),SOLMULTIPLE_ORIGENRow)
            End Get
        End Property
        
        Public Event SOLMULTIPLE_ORIGENRowChanging As SOLMULTIPLE_ORIGENRowChangeEventHandler
        
        Public Event SOLMULTIPLE_ORIGENRowChanged As SOLMULTIPLE_ORIGENRowChangeEventHandler
        
        Public Event SOLMULTIPLE_ORIGENRowDeleting As SOLMULTIPLE_ORIGENRowChangeEventHandler
        
        Public Event SOLMULTIPLE_ORIGENRowDeleted As SOLMULTIPLE_ORIGENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLMULTIPLE_ORIGENRow(ByVal row As SOLMULTIPLE_ORIGENRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLMULTIPLE_ORIGENRow( _
                    ByVal Nid As String,  _
                    ByVal NidDocumento As String,  _
                    ByVal Tipo_Maniobra As String,  _
                    ByVal Estado As String,  _
                    ByVal Articulo As String,  _
                    ByVal Fecha_Solicitud As String,  _
                    ByVal Puerto_Destino As String,  _
                    ByVal Puerto_Descarga As String,  _
                    ByVal Buque As String,  _
                    ByVal Patente As String,  _
                    ByVal Folio_Entrada As String,  _
                    ByVal Fecha_Entrada As String,  _
                    ByVal Fecha_Rectificacion As String,  _
                    ByVal Folio_Programacion As String,  _
                    ByVal Fecha_Programacion As String,  _
                    ByVal Pedimento As String,  _
                    ByVal Regimen As String,  _
                    ByVal FEta As String,  _
                    ByVal Booking As String,  _
                    ByVal Vid As String,  _
                    ByVal Id_Mcia As String,  _
                    ByVal Registro As String,  _
                    ByVal Cliente As String,  _
                    ByVal Rfc As String,  _
                    ByVal Direccion As String,  _
                    ByVal Ciudad As String,  _
                    ByVal CP As String,  _
                    ByVal Linea_Trans As String,  _
                    ByVal Chofer As String,  _
                    ByVal Placas As String,  _
                    ByVal No_Economico As String,  _
                    ByVal No_Licencia As String,  _
                    ByVal IDRecinto_Desde As String,  _
                    ByVal IDRecinto_Hasta As String,  _
                    ByVal Rfc_Responsable As String,  _
                    ByVal Nombre_Responsable As String,  _
                    ByVal Representante As String,  _
                    ByVal ModificoLlavesPrimarias As String,  _
                    ByVal ModificoCarga As String,  _
                    ByVal ModificoContenedores As String,  _
                    ByVal ModificoVehiculos As String) As SOLMULTIPLE_ORIGENRow
            Dim rowSOLMULTIPLE_ORIGENRow As SOLMULTIPLE_ORIGENRow = CType(Me.NewRow,SOLMULTIPLE_ORIGENRow)
            Dim columnValuesArray() As Object = New Object() {Nid, NidDocumento, Tipo_Maniobra, Estado, Articulo, Fecha_Solicitud, Puerto_Destino, Puerto_Descarga, Buque, Patente, Folio_Entrada, Fecha_Entrada, Fecha_Rectificacion, Folio_Programacion, Fecha_Programacion, Pedimento, Regimen, FEta, Booking, Vid, Id_Mcia, Registro, Cliente, Rfc, Direccion, Ciudad, CP, Linea_Trans, Chofer, Placas, No_Economico, No_Licencia, IDRecinto_Desde, IDRecinto_Hasta, Rfc_Responsable, Nombre_Responsable, Representante, ModificoLlavesPrimarias, ModificoCarga, ModificoContenedores, ModificoVehiculos}
            rowSOLMULTIPLE_ORIGENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLMULTIPLE_ORIGENRow)
            Return rowSOLMULTIPLE_ORIGENRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLMULTIPLE_ORIGENDataTable = CType(MyBase.Clone,SOLMULTIPLE_ORIGENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLMULTIPLE_ORIGENDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNid = MyBase.Columns("Nid")
            Me.columnNidDocumento = MyBase.Columns("NidDocumento")
            Me.columnTipo_Maniobra = MyBase.Columns("Tipo_Maniobra")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnFecha_Solicitud = MyBase.Columns("Fecha_Solicitud")
            Me.columnPuerto_Destino = MyBase.Columns("Puerto_Destino")
            Me.columnPuerto_Descarga = MyBase.Columns("Puerto_Descarga")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnPatente = MyBase.Columns("Patente")
            Me.columnFolio_Entrada = MyBase.Columns("Folio_Entrada")
            Me.columnFecha_Entrada = MyBase.Columns("Fecha_Entrada")
            Me.columnFecha_Rectificacion = MyBase.Columns("Fecha_Rectificacion")
            Me.columnFolio_Programacion = MyBase.Columns("Folio_Programacion")
            Me.columnFecha_Programacion = MyBase.Columns("Fecha_Programacion")
            Me.columnPedimento = MyBase.Columns("Pedimento")
            Me.columnRegimen = MyBase.Columns("Regimen")
            Me.columnFEta = MyBase.Columns("FEta")
            Me.columnBooking = MyBase.Columns("Booking")
            Me.columnVid = MyBase.Columns("Vid")
            Me.columnId_Mcia = MyBase.Columns("Id_Mcia")
            Me.columnRegistro = MyBase.Columns("Registro")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnRfc = MyBase.Columns("Rfc")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCiudad = MyBase.Columns("Ciudad")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnLinea_Trans = MyBase.Columns("Linea_Trans")
            Me.columnChofer = MyBase.Columns("Chofer")
            Me.columnPlacas = MyBase.Columns("Placas")
            Me.columnNo_Economico = MyBase.Columns("No_Economico")
            Me.columnNo_Licencia = MyBase.Columns("No_Licencia")
            Me.columnIDRecinto_Desde = MyBase.Columns("IDRecinto_Desde")
            Me.columnIDRecinto_Hasta = MyBase.Columns("IDRecinto_Hasta")
            Me.columnRfc_Responsable = MyBase.Columns("Rfc_Responsable")
            Me.columnNombre_Responsable = MyBase.Columns("Nombre_Responsable")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnModificoLlavesPrimarias = MyBase.Columns("ModificoLlavesPrimarias")
            Me.columnModificoCarga = MyBase.Columns("ModificoCarga")
            Me.columnModificoContenedores = MyBase.Columns("ModificoContenedores")
            Me.columnModificoVehiculos = MyBase.Columns("ModificoVehiculos")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNid = New Global.System.Data.DataColumn("Nid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNid)
            Me.columnNidDocumento = New Global.System.Data.DataColumn("NidDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNidDocumento)
            Me.columnTipo_Maniobra = New Global.System.Data.DataColumn("Tipo_Maniobra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Maniobra)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnFecha_Solicitud = New Global.System.Data.DataColumn("Fecha_Solicitud", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Solicitud)
            Me.columnPuerto_Destino = New Global.System.Data.DataColumn("Puerto_Destino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Destino)
            Me.columnPuerto_Descarga = New Global.System.Data.DataColumn("Puerto_Descarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Descarga)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnPatente = New Global.System.Data.DataColumn("Patente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatente)
            Me.columnFolio_Entrada = New Global.System.Data.DataColumn("Folio_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio_Entrada)
            Me.columnFecha_Entrada = New Global.System.Data.DataColumn("Fecha_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Entrada)
            Me.columnFecha_Rectificacion = New Global.System.Data.DataColumn("Fecha_Rectificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Rectificacion)
            Me.columnFolio_Programacion = New Global.System.Data.DataColumn("Folio_Programacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio_Programacion)
            Me.columnFecha_Programacion = New Global.System.Data.DataColumn("Fecha_Programacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Programacion)
            Me.columnPedimento = New Global.System.Data.DataColumn("Pedimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedimento)
            Me.columnRegimen = New Global.System.Data.DataColumn("Regimen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimen)
            Me.columnFEta = New Global.System.Data.DataColumn("FEta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEta)
            Me.columnBooking = New Global.System.Data.DataColumn("Booking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBooking)
            Me.columnVid = New Global.System.Data.DataColumn("Vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVid)
            Me.columnId_Mcia = New Global.System.Data.DataColumn("Id_Mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Mcia)
            Me.columnRegistro = New Global.System.Data.DataColumn("Registro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistro)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnRfc = New Global.System.Data.DataColumn("Rfc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfc)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCiudad = New Global.System.Data.DataColumn("Ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiudad)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnLinea_Trans = New Global.System.Data.DataColumn("Linea_Trans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Trans)
            Me.columnChofer = New Global.System.Data.DataColumn("Chofer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChofer)
            Me.columnPlacas = New Global.System.Data.DataColumn("Placas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacas)
            Me.columnNo_Economico = New Global.System.Data.DataColumn("No_Economico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Economico)
            Me.columnNo_Licencia = New Global.System.Data.DataColumn("No_Licencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Licencia)
            Me.columnIDRecinto_Desde = New Global.System.Data.DataColumn("IDRecinto_Desde", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRecinto_Desde)
            Me.columnIDRecinto_Hasta = New Global.System.Data.DataColumn("IDRecinto_Hasta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRecinto_Hasta)
            Me.columnRfc_Responsable = New Global.System.Data.DataColumn("Rfc_Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfc_Responsable)
            Me.columnNombre_Responsable = New Global.System.Data.DataColumn("Nombre_Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Responsable)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnModificoLlavesPrimarias = New Global.System.Data.DataColumn("ModificoLlavesPrimarias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificoLlavesPrimarias)
            Me.columnModificoCarga = New Global.System.Data.DataColumn("ModificoCarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificoCarga)
            Me.columnModificoContenedores = New Global.System.Data.DataColumn("ModificoContenedores", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificoContenedores)
            Me.columnModificoVehiculos = New Global.System.Data.DataColumn("ModificoVehiculos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificoVehiculos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNid}, false))
            Me.columnNid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLMULTIPLE_ORIGENRow() As SOLMULTIPLE_ORIGENRow
            Return CType(Me.NewRow,SOLMULTIPLE_ORIGENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLMULTIPLE_ORIGENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLMULTIPLE_ORIGENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SOLMULTIPLE_ORIGENRowChanged(Me, New SOLMULTIPLE_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SOLMULTIPLE_ORIGENRowChanging(Me, New SOLMULTIPLE_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SOLMULTIPLE_ORIGENRowDeleted(Me, New SOLMULTIPLE_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SOLMULTIPLE_ORIGENRowDeleting(Me, New SOLMULTIPLE_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLMULTIPLE_ORIGENRow(ByVal row As SOLMULTIPLE_ORIGENRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_doctoSolicitudMultipleRECTI = New DS_doctoSolicitudMultipleRECTI()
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
            attribute2.FixedValue = "SOLMULTIPLE_ORIGENDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SOLMULTIPLE_CARGA_ORIGENDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNidSolMultiple As Global.System.Data.DataColumn
        
        Private columnPtda_Mcia As Global.System.Data.DataColumn
        
        Private columnEmbalaje As Global.System.Data.DataColumn
        
        Private columnDescEmbalaje As Global.System.Data.DataColumn
        
        Private columnMarcas As Global.System.Data.DataColumn
        
        Private columnDescMercancia As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnImo As Global.System.Data.DataColumn
        
        Private columnVoluminoso As Global.System.Data.DataColumn
        
        Private columnUn As Global.System.Data.DataColumn
        
        Private columnFolioDeposito As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLMULTIPLE_CARGA_ORIGEN"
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
        Public ReadOnly Property NidSolMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNidSolMultiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ptda_MciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtda_Mcia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmbalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmbalaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescEmbalajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescEmbalaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarcasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescMercanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMercancia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VoluminosoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoluminoso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioDepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioDeposito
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLE_CARGA_ORIGENRow
            Get
                Return CType(Me.Rows(index),SOLMULTIPLE_CARGA_ORIGENRow)
            End Get
        End Property
        
        Public Event SOLMULTIPLE_CARGA_ORIGENRowChanging As SOLMULTIPLE_CARGA_ORIGENRowChangeEventHandler
        
        Public Event SOLMULTIPLE_CARGA_ORIGENRowChanged As SOLMULTIPLE_CARGA_ORIGENRowChangeEventHandler
        
        Public Event SOLMULTIPLE_CARGA_ORIGENRowDeleting As SOLMULTIPLE_CARGA_ORIGENRowChangeEventHandler
        
        Public Event SOLMULTIPLE_CARGA_ORIGENRowDeleted As SOLMULTIPLE_CARGA_ORIGENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLMULTIPLE_CARGA_ORIGENRow(ByVal row As SOLMULTIPLE_CARGA_ORIGENRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLMULTIPLE_CARGA_ORIGENRow( _
                    ByVal parentSOLMULTIPLE_ORIGENRowByFK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN As SOLMULTIPLE_ORIGENRow,  _
                    ByVal Ptda_Mcia As String,  _
                    ByVal Embalaje As String,  _
                    ByVal DescEmbalaje As String,  _
                    ByVal Marcas As String,  _
                    ByVal DescMercancia As String,  _
                    ByVal Cantidad As String,  _
                    ByVal Peso As String,  _
                    ByVal Imo As String,  _
                    ByVal Voluminoso As String,  _
                    ByVal Un As String,  _
                    ByVal FolioDeposito As String) As SOLMULTIPLE_CARGA_ORIGENRow
            Dim rowSOLMULTIPLE_CARGA_ORIGENRow As SOLMULTIPLE_CARGA_ORIGENRow = CType(Me.NewRow,SOLMULTIPLE_CARGA_ORIGENRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ptda_Mcia, Embalaje, DescEmbalaje, Marcas, DescMercancia, Cantidad, Peso, Imo, Voluminoso, Un, FolioDeposito}
            If (Not (parentSOLMULTIPLE_ORIGENRowByFK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN) Is Nothing) Then
                columnValuesArray(0) = parentSOLMULTIPLE_ORIGENRowByFK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN(0)
            End If
            rowSOLMULTIPLE_CARGA_ORIGENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLMULTIPLE_CARGA_ORIGENRow)
            Return rowSOLMULTIPLE_CARGA_ORIGENRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLMULTIPLE_CARGA_ORIGENDataTable = CType(MyBase.Clone,SOLMULTIPLE_CARGA_ORIGENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLMULTIPLE_CARGA_ORIGENDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNidSolMultiple = MyBase.Columns("NidSolMultiple")
            Me.columnPtda_Mcia = MyBase.Columns("Ptda_Mcia")
            Me.columnEmbalaje = MyBase.Columns("Embalaje")
            Me.columnDescEmbalaje = MyBase.Columns("DescEmbalaje")
            Me.columnMarcas = MyBase.Columns("Marcas")
            Me.columnDescMercancia = MyBase.Columns("DescMercancia")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnImo = MyBase.Columns("Imo")
            Me.columnVoluminoso = MyBase.Columns("Voluminoso")
            Me.columnUn = MyBase.Columns("Un")
            Me.columnFolioDeposito = MyBase.Columns("FolioDeposito")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNidSolMultiple = New Global.System.Data.DataColumn("NidSolMultiple", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNidSolMultiple)
            Me.columnPtda_Mcia = New Global.System.Data.DataColumn("Ptda_Mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda_Mcia)
            Me.columnEmbalaje = New Global.System.Data.DataColumn("Embalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmbalaje)
            Me.columnDescEmbalaje = New Global.System.Data.DataColumn("DescEmbalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescEmbalaje)
            Me.columnMarcas = New Global.System.Data.DataColumn("Marcas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcas)
            Me.columnDescMercancia = New Global.System.Data.DataColumn("DescMercancia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescMercancia)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnImo = New Global.System.Data.DataColumn("Imo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImo)
            Me.columnVoluminoso = New Global.System.Data.DataColumn("Voluminoso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoluminoso)
            Me.columnUn = New Global.System.Data.DataColumn("Un", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUn)
            Me.columnFolioDeposito = New Global.System.Data.DataColumn("FolioDeposito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioDeposito)
            Me.columnNidSolMultiple.AllowDBNull = false
            Me.columnNidSolMultiple.Caption = "Codigo"
            Me.columnPtda_Mcia.AllowDBNull = false
            Me.columnPtda_Mcia.Caption = "Ptda"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLMULTIPLE_CARGA_ORIGENRow() As SOLMULTIPLE_CARGA_ORIGENRow
            Return CType(Me.NewRow,SOLMULTIPLE_CARGA_ORIGENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLMULTIPLE_CARGA_ORIGENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLMULTIPLE_CARGA_ORIGENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SOLMULTIPLE_CARGA_ORIGENRowChanged(Me, New SOLMULTIPLE_CARGA_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_CARGA_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SOLMULTIPLE_CARGA_ORIGENRowChanging(Me, New SOLMULTIPLE_CARGA_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_CARGA_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SOLMULTIPLE_CARGA_ORIGENRowDeleted(Me, New SOLMULTIPLE_CARGA_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_CARGA_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SOLMULTIPLE_CARGA_ORIGENRowDeleting(Me, New SOLMULTIPLE_CARGA_ORIGENRowChangeEvent(CType(e.Row,SOLMULTIPLE_CARGA_ORIGENRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLMULTIPLE_CARGA_ORIGENRow(ByVal row As SOLMULTIPLE_CARGA_ORIGENRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_doctoSolicitudMultipleRECTI = New DS_doctoSolicitudMultipleRECTI()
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
            attribute2.FixedValue = "SOLMULTIPLE_CARGA_ORIGENDataTable"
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
    Public Class SOLMULTIPLE_ORIGENRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLE_ORIGEN As SOLMULTIPLE_ORIGENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLE_ORIGEN = CType(Me.Table,SOLMULTIPLE_ORIGENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.NidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nid' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.NidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.NidDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidDocumento' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.NidDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_Maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Tipo_ManiobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tipo_Maniobra' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Tipo_ManiobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Articulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.ArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Articulo' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.ArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_Solicitud() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_SolicitudColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Solicitud' de la tabla 'SOLMULTIPLE_ORIGEN' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_SolicitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Puerto_Destino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Puerto_Destino' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Puerto_Descarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DescargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Puerto_Descarga' de la tabla 'SOLMULTIPLE_ORIGEN' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DescargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Buque' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.PatenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Patente' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.PatenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Folio_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio_Entrada' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Folio_EntradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Entrada' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_EntradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_Rectificacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_RectificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Rectificacion' de la tabla 'SOLMULTIPLE_ORIGEN' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_RectificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio_Programacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Folio_ProgramacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio_Programacion' de la tabla 'SOLMULTIPLE_ORIGEN' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Folio_ProgramacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_Programacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_ProgramacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Programacion' de la tabla 'SOLMULTIPLE_ORIGEN' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_ProgramacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.PedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pedimento' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.PedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Regimen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.RegimenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Regimen' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.RegimenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.FEtaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEta' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.FEtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Booking() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.BookingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Booking' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.BookingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.VidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vid' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.VidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id_Mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Id_MciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Id_Mcia' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Id_MciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registro() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.RegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Registro' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rfc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.RfcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Rfc' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.RfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.CiudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ciudad' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.CiudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CP' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea_Trans() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Linea_TransColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Linea_Trans' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Linea_TransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chofer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.ChoferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Chofer' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.ChoferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.PlacasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Placas' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.PlacasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No_Economico() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.No_EconomicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'No_Economico' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.No_EconomicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No_Licencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.No_LicenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'No_Licencia' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.No_LicenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRecinto_Desde() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_DesdeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDRecinto_Desde' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_DesdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRecinto_Hasta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_HastaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDRecinto_Hasta' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_HastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rfc_Responsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Rfc_ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Rfc_Responsable' de la tabla 'SOLMULTIPLE_ORIGEN' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Rfc_ResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_Responsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.Nombre_ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre_Responsable' de la tabla 'SOLMULTIPLE_ORIGEN' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.Nombre_ResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Representante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Representante' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.RepresentanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModificoLlavesPrimarias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoLlavesPrimariasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ModificoLlavesPrimarias' de la tabla 'SOLMULTIPLE_ORIGEN' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoLlavesPrimariasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModificoCarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoCargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ModificoCarga' de la tabla 'SOLMULTIPLE_ORIGEN' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoCargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModificoContenedores() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoContenedoresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ModificoContenedores' de la tabla 'SOLMULTIPLE_ORIGEN' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoContenedoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModificoVehiculos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoVehiculosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ModificoVehiculos' de la tabla 'SOLMULTIPLE_ORIGEN' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoVehiculosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.NidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.NidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.NidDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidDocumentoNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.NidDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_ManiobraNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Tipo_ManiobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_ManiobraNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Tipo_ManiobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.EstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.ArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticuloNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_SolicitudNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Fecha_SolicitudColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_SolicitudNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_SolicitudColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuerto_DestinoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DestinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuerto_DestinoNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DestinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuerto_DescargaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DescargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuerto_DescargaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Puerto_DescargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuqueNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.BuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuqueNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.BuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatenteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.PatenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatenteNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.PatenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolio_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Folio_EntradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolio_EntradaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Folio_EntradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Fecha_EntradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_EntradaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_EntradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_RectificacionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Fecha_RectificacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_RectificacionNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_RectificacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolio_ProgramacionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Folio_ProgramacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolio_ProgramacionNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Folio_ProgramacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_ProgramacionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Fecha_ProgramacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_ProgramacionNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Fecha_ProgramacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.PedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedimentoNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.PedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegimenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.RegimenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegimenNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.RegimenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEtaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.FEtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEtaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.FEtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBookingNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.BookingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBookingNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.BookingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVidNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.VidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVidNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.VidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsId_MciaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Id_MciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetId_MciaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Id_MciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistroNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.RegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistroNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.RegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRfcNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.RfcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRfcNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.RfcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCiudadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.CiudadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCiudadNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.CiudadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinea_TransNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Linea_TransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinea_TransNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Linea_TransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChoferNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.ChoferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChoferNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.ChoferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlacasNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.PlacasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlacasNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.PlacasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNo_EconomicoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.No_EconomicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNo_EconomicoNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.No_EconomicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNo_LicenciaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.No_LicenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNo_LicenciaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.No_LicenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDRecinto_DesdeNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_DesdeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDRecinto_DesdeNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_DesdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDRecinto_HastaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_HastaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDRecinto_HastaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.IDRecinto_HastaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRfc_ResponsableNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Rfc_ResponsableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRfc_ResponsableNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Rfc_ResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_ResponsableNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.Nombre_ResponsableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_ResponsableNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.Nombre_ResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.RepresentanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepresentanteNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificoLlavesPrimariasNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.ModificoLlavesPrimariasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificoLlavesPrimariasNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoLlavesPrimariasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificoCargaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.ModificoCargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificoCargaNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoCargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificoContenedoresNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.ModificoContenedoresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificoContenedoresNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoContenedoresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModificoVehiculosNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_ORIGEN.ModificoVehiculosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModificoVehiculosNull()
            Me(Me.tableSOLMULTIPLE_ORIGEN.ModificoVehiculosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSOLMULTIPLE_CARGA_ORIGENRows() As SOLMULTIPLE_CARGA_ORIGENRow()
            If (Me.Table.ChildRelations("FK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGE"& _ 
                    "N") Is Nothing) Then
                Return New SOLMULTIPLE_CARGA_ORIGENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGE"& _ 
                                "N")),SOLMULTIPLE_CARGA_ORIGENRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOLMULTIPLE_CARGA_ORIGENRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLE_CARGA_ORIGEN As SOLMULTIPLE_CARGA_ORIGENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLE_CARGA_ORIGEN = CType(Me.Table,SOLMULTIPLE_CARGA_ORIGENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidSolMultiple() As String
            Get
                Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.NidSolMultipleColumn),String)
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.NidSolMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda_Mcia() As String
            Get
                Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.Ptda_MciaColumn),String)
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.Ptda_MciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.EmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Embalaje' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.EmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescEmbalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescEmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescEmbalaje' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescEmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marcas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.MarcasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marcas' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.MarcasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescMercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescMercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescMercancia' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescMercanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.CantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.ImoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Imo' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.ImoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Voluminoso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.VoluminosoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Voluminoso' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.VoluminosoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Un() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.UnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Un' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.UnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioDeposito() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.FolioDepositoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioDeposito' de la tabla 'SOLMULTIPLE_CARGA_ORIGEN' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.FolioDepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOLMULTIPLE_ORIGENRow() As SOLMULTIPLE_ORIGENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN")),SOLMULTIPLE_ORIGENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SOLMULTIPLE_ORIGEN_SOLMULTIPLE_CARGA_ORIGEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.EmbalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmbalajeNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.EmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescEmbalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescEmbalajeNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescEmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcasNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.MarcasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcasNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.MarcasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescMercanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescMercanciaNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.DescMercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.PesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.ImoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImoNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.ImoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoluminosoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.VoluminosoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoluminosoNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.VoluminosoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.UnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.UnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioDepositoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLE_CARGA_ORIGEN.FolioDepositoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioDepositoNull()
            Me(Me.tableSOLMULTIPLE_CARGA_ORIGEN.FolioDepositoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOLMULTIPLE_ORIGENRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SOLMULTIPLE_ORIGENRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SOLMULTIPLE_ORIGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SOLMULTIPLE_ORIGENRow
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
    Public Class SOLMULTIPLE_CARGA_ORIGENRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SOLMULTIPLE_CARGA_ORIGENRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SOLMULTIPLE_CARGA_ORIGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SOLMULTIPLE_CARGA_ORIGENRow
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
