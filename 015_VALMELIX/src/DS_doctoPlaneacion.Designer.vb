'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_doctoPlaneacion"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_doctoPlaneacion
    Inherits Global.System.Data.DataSet
    
    Private tablePlaneacion As PlaneacionDataTable
    
    Private tableEQUIPOS As EQUIPOSDataTable
    
    Private tableVEHICULOS As VEHICULOSDataTable
    
    Private tableCONTENEDORES As CONTENEDORESDataTable
    
    Private tableCARGASU As CARGASUDataTable
    
    Private tableMANIOBRISTAS As MANIOBRISTASDataTable
    
    Private tableAGADUANAL As AGADUANALDataTable
    
    Private tableNAVIERA As NAVIERADataTable
    
    Private tableCARGASUELTAIMOS As CARGASUELTAIMOSDataTable
    
    Private tableCONTENEDORESIMOS As CONTENEDORESIMOSDataTable
    
    Private tableRECINTOS As RECINTOSDataTable
    
    Private relationPlaneacion_EQUIPOS As Global.System.Data.DataRelation
    
    Private relationPlaneacion_VEHICULOS As Global.System.Data.DataRelation
    
    Private relationFK_Planeacion_CONTENEDORES As Global.System.Data.DataRelation
    
    Private relationFK_Planeacion_CARGASU As Global.System.Data.DataRelation
    
    Private relationFK_Planeacion_MANIOBRISTAS As Global.System.Data.DataRelation
    
    Private relationFK_Planeacion_AGADUANAL As Global.System.Data.DataRelation
    
    Private relationPlaneacion_NAVIERA As Global.System.Data.DataRelation
    
    Private relationCARGASU_CARGASUELTAIMOS As Global.System.Data.DataRelation
    
    Private relationCONTENEDORES_CONTENEDORESIMOS As Global.System.Data.DataRelation
    
    Private relationPlaneacion_RECINTOS As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Planeacion")) Is Nothing) Then
                MyBase.Tables.Add(New PlaneacionDataTable(ds.Tables("Planeacion")))
            End If
            If (Not (ds.Tables("EQUIPOS")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSDataTable(ds.Tables("EQUIPOS")))
            End If
            If (Not (ds.Tables("VEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSDataTable(ds.Tables("VEHICULOS")))
            End If
            If (Not (ds.Tables("CONTENEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESDataTable(ds.Tables("CONTENEDORES")))
            End If
            If (Not (ds.Tables("CARGASU")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUDataTable(ds.Tables("CARGASU")))
            End If
            If (Not (ds.Tables("MANIOBRISTAS")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASDataTable(ds.Tables("MANIOBRISTAS")))
            End If
            If (Not (ds.Tables("AGADUANAL")) Is Nothing) Then
                MyBase.Tables.Add(New AGADUANALDataTable(ds.Tables("AGADUANAL")))
            End If
            If (Not (ds.Tables("NAVIERA")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERADataTable(ds.Tables("NAVIERA")))
            End If
            If (Not (ds.Tables("CARGASUELTAIMOS")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUELTAIMOSDataTable(ds.Tables("CARGASUELTAIMOS")))
            End If
            If (Not (ds.Tables("CONTENEDORESIMOS")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESIMOSDataTable(ds.Tables("CONTENEDORESIMOS")))
            End If
            If (Not (ds.Tables("RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSDataTable(ds.Tables("RECINTOS")))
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
    Public ReadOnly Property Planeacion() As PlaneacionDataTable
        Get
            Return Me.tablePlaneacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EQUIPOS() As EQUIPOSDataTable
        Get
            Return Me.tableEQUIPOS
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
    Public ReadOnly Property CARGASU() As CARGASUDataTable
        Get
            Return Me.tableCARGASU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MANIOBRISTAS() As MANIOBRISTASDataTable
        Get
            Return Me.tableMANIOBRISTAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AGADUANAL() As AGADUANALDataTable
        Get
            Return Me.tableAGADUANAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAVIERA() As NAVIERADataTable
        Get
            Return Me.tableNAVIERA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUELTAIMOS() As CARGASUELTAIMOSDataTable
        Get
            Return Me.tableCARGASUELTAIMOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESIMOS() As CONTENEDORESIMOSDataTable
        Get
            Return Me.tableCONTENEDORESIMOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECINTOS() As RECINTOSDataTable
        Get
            Return Me.tableRECINTOS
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
        Dim cln As DS_doctoPlaneacion = CType(MyBase.Clone,DS_doctoPlaneacion)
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
            If (Not (ds.Tables("Planeacion")) Is Nothing) Then
                MyBase.Tables.Add(New PlaneacionDataTable(ds.Tables("Planeacion")))
            End If
            If (Not (ds.Tables("EQUIPOS")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSDataTable(ds.Tables("EQUIPOS")))
            End If
            If (Not (ds.Tables("VEHICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSDataTable(ds.Tables("VEHICULOS")))
            End If
            If (Not (ds.Tables("CONTENEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESDataTable(ds.Tables("CONTENEDORES")))
            End If
            If (Not (ds.Tables("CARGASU")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUDataTable(ds.Tables("CARGASU")))
            End If
            If (Not (ds.Tables("MANIOBRISTAS")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASDataTable(ds.Tables("MANIOBRISTAS")))
            End If
            If (Not (ds.Tables("AGADUANAL")) Is Nothing) Then
                MyBase.Tables.Add(New AGADUANALDataTable(ds.Tables("AGADUANAL")))
            End If
            If (Not (ds.Tables("NAVIERA")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERADataTable(ds.Tables("NAVIERA")))
            End If
            If (Not (ds.Tables("CARGASUELTAIMOS")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUELTAIMOSDataTable(ds.Tables("CARGASUELTAIMOS")))
            End If
            If (Not (ds.Tables("CONTENEDORESIMOS")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESIMOSDataTable(ds.Tables("CONTENEDORESIMOS")))
            End If
            If (Not (ds.Tables("RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSDataTable(ds.Tables("RECINTOS")))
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
        Me.tablePlaneacion = CType(MyBase.Tables("Planeacion"),PlaneacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlaneacion) Is Nothing) Then
                Me.tablePlaneacion.InitVars
            End If
        End If
        Me.tableEQUIPOS = CType(MyBase.Tables("EQUIPOS"),EQUIPOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEQUIPOS) Is Nothing) Then
                Me.tableEQUIPOS.InitVars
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
        Me.tableCARGASU = CType(MyBase.Tables("CARGASU"),CARGASUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASU) Is Nothing) Then
                Me.tableCARGASU.InitVars
            End If
        End If
        Me.tableMANIOBRISTAS = CType(MyBase.Tables("MANIOBRISTAS"),MANIOBRISTASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMANIOBRISTAS) Is Nothing) Then
                Me.tableMANIOBRISTAS.InitVars
            End If
        End If
        Me.tableAGADUANAL = CType(MyBase.Tables("AGADUANAL"),AGADUANALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGADUANAL) Is Nothing) Then
                Me.tableAGADUANAL.InitVars
            End If
        End If
        Me.tableNAVIERA = CType(MyBase.Tables("NAVIERA"),NAVIERADataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAVIERA) Is Nothing) Then
                Me.tableNAVIERA.InitVars
            End If
        End If
        Me.tableCARGASUELTAIMOS = CType(MyBase.Tables("CARGASUELTAIMOS"),CARGASUELTAIMOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUELTAIMOS) Is Nothing) Then
                Me.tableCARGASUELTAIMOS.InitVars
            End If
        End If
        Me.tableCONTENEDORESIMOS = CType(MyBase.Tables("CONTENEDORESIMOS"),CONTENEDORESIMOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESIMOS) Is Nothing) Then
                Me.tableCONTENEDORESIMOS.InitVars
            End If
        End If
        Me.tableRECINTOS = CType(MyBase.Tables("RECINTOS"),RECINTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECINTOS) Is Nothing) Then
                Me.tableRECINTOS.InitVars
            End If
        End If
        Me.relationPlaneacion_EQUIPOS = Me.Relations("Planeacion_EQUIPOS")
        Me.relationPlaneacion_VEHICULOS = Me.Relations("Planeacion_VEHICULOS")
        Me.relationFK_Planeacion_CONTENEDORES = Me.Relations("FK_Planeacion_CONTENEDORES")
        Me.relationFK_Planeacion_CARGASU = Me.Relations("FK_Planeacion_CARGASU")
        Me.relationFK_Planeacion_MANIOBRISTAS = Me.Relations("FK_Planeacion_MANIOBRISTAS")
        Me.relationFK_Planeacion_AGADUANAL = Me.Relations("FK_Planeacion_AGADUANAL")
        Me.relationPlaneacion_NAVIERA = Me.Relations("Planeacion_NAVIERA")
        Me.relationCARGASU_CARGASUELTAIMOS = Me.Relations("CARGASU_CARGASUELTAIMOS")
        Me.relationCONTENEDORES_CONTENEDORESIMOS = Me.Relations("CONTENEDORES_CONTENEDORESIMOS")
        Me.relationPlaneacion_RECINTOS = Me.Relations("Planeacion_RECINTOS")
    End Sub
    
End Class
