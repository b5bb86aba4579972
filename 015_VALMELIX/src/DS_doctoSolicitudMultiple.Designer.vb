Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_doctoSolicitudMultiple"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_doctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Private tableSOLMULTIPLE As SOLMULTIPLEDataTable
    
    Private tableMERCANCIAS As MERCANCIASDataTable
    
    Private tableVEHICULOS As VEHICULOSDataTable
    
    Private tableCONTENEDORES As CONTENEDORESDataTable
    
    Private tableALMACENES As ALMACENESDataTable
    
    Private tableRECTIFICACIONES As RECTIFICACIONESDataTable
    
    Private relationFK_SOLMULTIPLE_MERCANCIAS As Global.System.Data.DataRelation

    Private relationFK_SOLMULTIPLE_VEHICULOS As Global.System.Data.DataRelation

    Private relationFK_SOLMULTIPLE_CONTENEDORES As Global.System.Data.DataRelation

    Private relationFK_SOLMULTIPLE_ALMACENES As Global.System.Data.DataRelation
    
    Private relationFK_SOLMULTIPLE_RECTIFICACIONES As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("SOLMULTIPLE")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEDataTable(ds.Tables("SOLMULTIPLE")))
            End If
            If (Not (ds.Tables("MERCANCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New MERCANCIASDataTable(ds.Tables("MERCANCIAS")))
            End If
            If (Not (ds.Tables("VEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSDataTable(ds.Tables("VEHICULOS")))
            End If
            If (Not (ds.Tables("CONTENEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESDataTable(ds.Tables("CONTENEDORES")))
            End If
            If (Not (ds.Tables("ALMACENES")) Is Nothing) Then
                MyBase.Tables.Add(New ALMACENESDataTable(ds.Tables("ALMACENES")))
            End If
            If (Not (ds.Tables("RECTIFICACIONES")) Is Nothing) Then
                MyBase.Tables.Add(New RECTIFICACIONESDataTable(ds.Tables("RECTIFICACIONES")))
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
    Public ReadOnly Property SOLMULTIPLE() As SOLMULTIPLEDataTable
        Get
            Return Me.tableSOLMULTIPLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MERCANCIAS() As MERCANCIASDataTable
        Get
            Return Me.tableMERCANCIAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VEHICULOS() As VEHICULOSDataTable
        Get
            Return Me.tableVEHICULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORES() As CONTENEDORESDataTable
        Get
            Return Me.tableCONTENEDORES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ALMACENES() As ALMACENESDataTable
        Get
            Return Me.tableALMACENES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECTIFICACIONES() As RECTIFICACIONESDataTable
        Get
            Return Me.tableRECTIFICACIONES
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
        Dim cln As DS_doctoSolicitudMultiple = CType(MyBase.Clone,DS_doctoSolicitudMultiple)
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
            If (Not (ds.Tables("SOLMULTIPLE")) Is Nothing) Then
                MyBase.Tables.Add(New SOLMULTIPLEDataTable(ds.Tables("SOLMULTIPLE")))
            End If
            If (Not (ds.Tables("MERCANCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New MERCANCIASDataTable(ds.Tables("MERCANCIAS")))
            End If
            If (Not (ds.Tables("VEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSDataTable(ds.Tables("VEHICULOS")))
            End If
            If (Not (ds.Tables("CONTENEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESDataTable(ds.Tables("CONTENEDORES")))
            End If
            If (Not (ds.Tables("ALMACENES")) Is Nothing) Then
                MyBase.Tables.Add(New ALMACENESDataTable(ds.Tables("ALMACENES")))
            End If
            If (Not (ds.Tables("RECTIFICACIONES")) Is Nothing) Then
                MyBase.Tables.Add(New RECTIFICACIONESDataTable(ds.Tables("RECTIFICACIONES")))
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
        Me.tableSOLMULTIPLE = CType(MyBase.Tables("SOLMULTIPLE"),SOLMULTIPLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLMULTIPLE) Is Nothing) Then
                Me.tableSOLMULTIPLE.InitVars
            End If
        End If
        Me.tableMERCANCIAS = CType(MyBase.Tables("MERCANCIAS"),MERCANCIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMERCANCIAS) Is Nothing) Then
                Me.tableMERCANCIAS.InitVars
            End If
        End If
        Me.tableVEHICULOS = CType(MyBase.Tables("VEHICULOS"),VEHICULOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVEHICULOS) Is Nothing) Then
                Me.tableVEHICULOS.InitVars
            End If
        End If
        Me.tableCONTENEDORES = CType(MyBase.Tables("CONTENEDORES"),CONTENEDORESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORES) Is Nothing) Then
                Me.tableCONTENEDORES.InitVars
            End If
        End If
        Me.tableALMACENES = CType(MyBase.Tables("ALMACENES"),ALMACENESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableALMACENES) Is Nothing) Then
                Me.tableALMACENES.InitVars
            End If
        End If
        Me.tableRECTIFICACIONES = CType(MyBase.Tables("RECTIFICACIONES"),RECTIFICACIONESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECTIFICACIONES) Is Nothing) Then
                Me.tableRECTIFICACIONES.InitVars
            End If
        End If
        Me.relationFK_SOLMULTIPLE_MERCANCIAS = Me.Relations("FK_SOLMULTIPLE_MERCANCIAS")
        Me.relationFK_SOLMULTIPLE_VEHICULOS = Me.Relations("FK_SOLMULTIPLE_VEHICULOS")
        Me.relationFK_SOLMULTIPLE_CONTENEDORES = Me.Relations("FK_SOLMULTIPLE_CONTENEDORES")
        Me.relationFK_SOLMULTIPLE_ALMACENES = Me.Relations("FK_SOLMULTIPLE_ALMACENES")
        Me.relationFK_SOLMULTIPLE_RECTIFICACIONES = Me.Relations("FK_SOLMULTIPLE_RECTIFICACIONES")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_doctoSolicitudMultiple"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_doctoSolicitudMultiple.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSOLMULTIPLE = New SOLMULTIPLEDataTable()
        MyBase.Tables.Add(Me.tableSOLMULTIPLE)
        Me.tableMERCANCIAS = New MERCANCIASDataTable()
        MyBase.Tables.Add(Me.tableMERCANCIAS)
        Me.tableVEHICULOS = New VEHICULOSDataTable()
        MyBase.Tables.Add(Me.tableVEHICULOS)
        Me.tableCONTENEDORES = New CONTENEDORESDataTable()
        MyBase.Tables.Add(Me.tableCONTENEDORES)
        Me.tableALMACENES = New ALMACENESDataTable()
        MyBase.Tables.Add(Me.tableALMACENES)
        Me.tableRECTIFICACIONES = New RECTIFICACIONESDataTable()
        MyBase.Tables.Add(Me.tableRECTIFICACIONES)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOLMULTIPLE_MERCANCIAS", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableMERCANCIAS.CodigoColumn})
        Me.tableMERCANCIAS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOLMULTIPLE_VEHICULOS", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableVEHICULOS.CodigoColumn})
        Me.tableVEHICULOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOLMULTIPLE_CONTENEDORES", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORES.CodigoColumn})
        Me.tableCONTENEDORES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOLMULTIPLE_ALMACENES", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableALMACENES.CodigoColumn})
        Me.tableALMACENES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SOLMULTIPLE_RECTIFICACIONES", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableRECTIFICACIONES.CodigoColumn})
        Me.tableRECTIFICACIONES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_SOLMULTIPLE_MERCANCIAS = New Global.System.Data.DataRelation("FK_SOLMULTIPLE_MERCANCIAS", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableMERCANCIAS.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SOLMULTIPLE_MERCANCIAS)
        Me.relationFK_SOLMULTIPLE_VEHICULOS = New Global.System.Data.DataRelation("FK_SOLMULTIPLE_VEHICULOS", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableVEHICULOS.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SOLMULTIPLE_VEHICULOS)
        Me.relationFK_SOLMULTIPLE_CONTENEDORES = New Global.System.Data.DataRelation("FK_SOLMULTIPLE_CONTENEDORES", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORES.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SOLMULTIPLE_CONTENEDORES)
        Me.relationFK_SOLMULTIPLE_ALMACENES = New Global.System.Data.DataRelation("FK_SOLMULTIPLE_ALMACENES", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableALMACENES.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SOLMULTIPLE_ALMACENES)
        Me.relationFK_SOLMULTIPLE_RECTIFICACIONES = New Global.System.Data.DataRelation("FK_SOLMULTIPLE_RECTIFICACIONES", New Global.System.Data.DataColumn() {Me.tableSOLMULTIPLE.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableRECTIFICACIONES.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SOLMULTIPLE_RECTIFICACIONES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSOLMULTIPLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMERCANCIAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVEHICULOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONTENEDORES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeALMACENES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRECTIFICACIONES() As Boolean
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
        Dim ds As DS_doctoSolicitudMultiple = New DS_doctoSolicitudMultiple()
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
    Partial Public Class SOLMULTIPLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnfechacreacion As Global.System.Data.DataColumn

        Private columnNombreUsuario As Global.System.Data.DataColumn
        
        Private columnTipoManiobra As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnFechaSolicitud As Global.System.Data.DataColumn
        
        Private columnFolioEntrada As Global.System.Data.DataColumn
        
        Private columnFechaEntrada As Global.System.Data.DataColumn
        
        Private columnPuertoDestino As Global.System.Data.DataColumn
        
        Private columnNombrePuertoDestino As Global.System.Data.DataColumn
        
        Private columnPuertoDescarga As Global.System.Data.DataColumn
        
        Private columnNombrePuertoDescarga As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnNombreBuque As Global.System.Data.DataColumn
        
        Private columnPatente As Global.System.Data.DataColumn
        
        Private columnRectificado As Global.System.Data.DataColumn
        
        Private columnFechaRectificacion As Global.System.Data.DataColumn
        
        Private columnFolioProgramacion As Global.System.Data.DataColumn
        
        Private columnFechaProgramacion As Global.System.Data.DataColumn
        
        Private columnPedimento As Global.System.Data.DataColumn
        
        Private columnRegimen As Global.System.Data.DataColumn
        
        Private columnFEta As Global.System.Data.DataColumn
        
        Private columnBooking As Global.System.Data.DataColumn
        
        Private columnVid As Global.System.Data.DataColumn
        
        Private columnConocimiento As Global.System.Data.DataColumn
        
        Private columnRegistro As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnRfc As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCiudad As Global.System.Data.DataColumn
        
        Private columnCP As Global.System.Data.DataColumn
        
        Private columnRecintoOrigen As Global.System.Data.DataColumn
        
        Private columnNombreRecintoOrigen As Global.System.Data.DataColumn
        
        Private columnRecintoDestino As Global.System.Data.DataColumn
        
        Private columnNombreRecintoDestino As Global.System.Data.DataColumn
        
        Private columnLineaTransportista As Global.System.Data.DataColumn
        
        Private columnChofer As Global.System.Data.DataColumn
        
        Private columnPlacas As Global.System.Data.DataColumn
        
        Private columnNoEconomico As Global.System.Data.DataColumn
        
        Private columnNoLicencia As Global.System.Data.DataColumn
        
        Private columnDCEmpAduanal As Global.System.Data.DataColumn
        
        Private columnNombreEmpAduanal As Global.System.Data.DataColumn
        
        Private columnRFCResponsable As Global.System.Data.DataColumn
        
        Private columnNombreResponsable As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLMULTIPLE"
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
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechacreacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechacreacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoManiobraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoManiobra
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
        Public ReadOnly Property FechaSolicitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSolicitud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioEntrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEntrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuertoDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoDestino
            End Get
        End Property
        
        Public Event SOLMULTIPLERowChanging As SOLMULTIPLERowChangeEventHandler
        
        Public Event SOLMULTIPLERowChanged As SOLMULTIPLERowChangeEventHandler
        
        Public Event SOLMULTIPLERowDeleting As SOLMULTIPLERowChangeEventHandler
        
        Public Event SOLMULTIPLERowDeleted As SOLMULTIPLERowChangeEventHandler
        
    End Class
    
End Class
