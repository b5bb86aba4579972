'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_Fondeados"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Private tableFONDEADOS As FONDEADOSDataTable
    
    Private tablePROGRAMADOS As PROGRAMADOSDataTable
    
    Private tableDISPONIBLES As DISPONIBLESDataTable
    
    Private tableATRACADOS As ATRACADOSDataTable
    
    Private tableNAVIERA As NAVIERADataTable
    
    Private tableFACTURA As FACTURADataTable
    
    Private tablePROFORMA As PROFORMADataTable
    
    Private tablePAGODESG_MCIA As PAGODESG_MCIADataTable
    
    Private tableSELDESG_MCIA As SELDESG_MCIADataTable
    
    Private tableSEL_ALMACENAJE As SEL_ALMACENAJEDataTable
    
    Private tableSEL_FACTURAS_ALM As SEL_FACTURAS_ALMDataTable
    
    Private tableCONOCIMIENTOS As CONOCIMIENTOSDataTable
    
    Private tablePROFORMA_ALM As PROFORMA_ALMDataTable
    
    Private tableLIBERACIONES As LIBERACIONESDataTable
    
    Private tableSOLICITUD_ENTRADA As SOLICITUD_ENTRADADataTable
    
    Private tableDET_SOLICITUD_ENTRADA As DET_SOLICITUD_ENTRADADataTable
    
    Private tableARCHIVO_VINS As ARCHIVO_VINSDataTable
    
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
            If (Not (ds.Tables("FONDEADOS")) Is Nothing) Then
                MyBase.Tables.Add(New FONDEADOSDataTable(ds.Tables("FONDEADOS")))
            End If
            If (Not (ds.Tables("PROGRAMADOS")) Is Nothing) Then
                MyBase.Tables.Add(New PROGRAMADOSDataTable(ds.Tables("PROGRAMADOS")))
            End If
            If (Not (ds.Tables("DISPONIBLES")) Is Nothing) Then
                MyBase.Tables.Add(New DISPONIBLESDataTable(ds.Tables("DISPONIBLES")))
            End If
            If (Not (ds.Tables("ATRACADOS")) Is Nothing) Then
                MyBase.Tables.Add(New ATRACADOSDataTable(ds.Tables("ATRACADOS")))
            End If
            If (Not (ds.Tables("NAVIERA")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERADataTable(ds.Tables("NAVIERA")))
            End If
            If (Not (ds.Tables("FACTURA")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURADataTable(ds.Tables("FACTURA")))
            End If
            If (Not (ds.Tables("PROFORMA")) Is Nothing) Then
                MyBase.Tables.Add(New PROFORMADataTable(ds.Tables("PROFORMA")))
            End If
            If (Not (ds.Tables("PAGODESG_MCIA")) Is Nothing) Then
                MyBase.Tables.Add(New PAGODESG_MCIADataTable(ds.Tables("PAGODESG_MCIA")))
            End If
            If (Not (ds.Tables("SELDESG_MCIA")) Is Nothing) Then
                MyBase.Tables.Add(New SELDESG_MCIADataTable(ds.Tables("SELDESG_MCIA")))
            End If
            If (Not (ds.Tables("SEL_ALMACENAJE")) Is Nothing) Then
                MyBase.Tables.Add(New SEL_ALMACENAJEDataTable(ds.Tables("SEL_ALMACENAJE")))
            End If
            If (Not (ds.Tables("SEL_FACTURAS_ALM")) Is Nothing) Then
                MyBase.Tables.Add(New SEL_FACTURAS_ALMDataTable(ds.Tables("SEL_FACTURAS_ALM")))
            End If
            If (Not (ds.Tables("CONOCIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New CONOCIMIENTOSDataTable(ds.Tables("CONOCIMIENTOS")))
            End If
            If (Not (ds.Tables("PROFORMA_ALM")) Is Nothing) Then
                MyBase.Tables.Add(New PROFORMA_ALMDataTable(ds.Tables("PROFORMA_ALM")))
            End If
            If (Not (ds.Tables("LIBERACIONES")) Is Nothing) Then
                MyBase.Tables.Add(New LIBERACIONESDataTable(ds.Tables("LIBERACIONES")))
            End If
            If (Not (ds.Tables("SOLICITUD_ENTRADA")) Is Nothing) Then
                MyBase.Tables.Add(New SOLICITUD_ENTRADADataTable(ds.Tables("SOLICITUD_ENTRADA")))
            End If
            If (Not (ds.Tables("DET_SOLICITUD_ENTRADA")) Is Nothing) Then
                MyBase.Tables.Add(New DET_SOLICITUD_ENTRADADataTable(ds.Tables("DET_SOLICITUD_ENTRADA")))
            End If
            If (Not (ds.Tables("ARCHIVO_VINS")) Is Nothing) Then
                MyBase.Tables.Add(New ARCHIVO_VINSDataTable(ds.Tables("ARCHIVO_VINS")))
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
    Public ReadOnly Property FONDEADOS() As FONDEADOSDataTable
        Get
            Return Me.tableFONDEADOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROGRAMADOS() As PROGRAMADOSDataTable
        Get
            Return Me.tablePROGRAMADOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DISPONIBLES() As DISPONIBLESDataTable
        Get
            Return Me.tableDISPONIBLES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ATRACADOS() As ATRACADOSDataTable
        Get
            Return Me.tableATRACADOS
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
    Public ReadOnly Property FACTURA() As FACTURADataTable
        Get
            Return Me.tableFACTURA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROFORMA() As PROFORMADataTable
        Get
            Return Me.tablePROFORMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAGODESG_MCIA() As PAGODESG_MCIADataTable
        Get
            Return Me.tablePAGODESG_MCIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SELDESG_MCIA() As SELDESG_MCIADataTable
        Get
            Return Me.tableSELDESG_MCIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SEL_ALMACENAJE() As SEL_ALMACENAJEDataTable
        Get
            Return Me.tableSEL_ALMACENAJE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SEL_FACTURAS_ALM() As SEL_FACTURAS_ALMDataTable
        Get
            Return Me.tableSEL_FACTURAS_ALM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONOCIMIENTOS() As CONOCIMIENTOSDataTable
        Get
            Return Me.tableCONOCIMIENTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROFORMA_ALM() As PROFORMA_ALMDataTable
        Get
            Return Me.tablePROFORMA_ALM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LIBERACIONES() As LIBERACIONESDataTable
        Get
            Return Me.tableLIBERACIONES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLICITUD_ENTRADA() As SOLICITUD_ENTRADADataTable
        Get
            Return Me.tableSOLICITUD_ENTRADA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DET_SOLICITUD_ENTRADA() As DET_SOLICITUD_ENTRADADataTable
        Get
            Return Me.tableDET_SOLICITUD_ENTRADA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARCHIVO_VINS() As ARCHIVO_VINSDataTable
        Get
            Return Me.tableARCHIVO_VINS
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
        Dim cln As DS_Fondeados = CType(MyBase.Clone,DS_Fondeados)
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
            If (Not (ds.Tables("FONDEADOS")) Is Nothing) Then
                MyBase.Tables.Add(New FONDEADOSDataTable(ds.Tables("FONDEADOS")))
            End If
            If (Not (ds.Tables("PROGRAMADOS")) Is Nothing) Then
                MyBase.Tables.Add(New PROGRAMADOSDataTable(ds.Tables("PROGRAMADOS")))
            End If
            If (Not (ds.Tables("DISPONIBLES")) Is Nothing) Then
                MyBase.Tables.Add(New DISPONIBLESDataTable(ds.Tables("DISPONIBLES")))
            End If
            If (Not (ds.Tables("ATRACADOS")) Is Nothing) Then
                MyBase.Tables.Add(New ATRACADOSDataTable(ds.Tables("ATRACADOS")))
            End If
            If (Not (ds.Tables("NAVIERA")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERADataTable(ds.Tables("NAVIERA")))
            End If
            If (Not (ds.Tables("FACTURA")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURADataTable(ds.Tables("FACTURA")))
            End If
            If (Not (ds.Tables("PROFORMA")) Is Nothing) Then
                MyBase.Tables.Add(New PROFORMADataTable(ds.Tables("PROFORMA")))
            End If
            If (Not (ds.Tables("PAGODESG_MCIA")) Is Nothing) Then
                MyBase.Tables.Add(New PAGODESG_MCIADataTable(ds.Tables("PAGODESG_MCIA")))
            End If
            If (Not (ds.Tables("SELDESG_MCIA")) Is Nothing) Then
                MyBase.Tables.Add(New SELDESG_MCIADataTable(ds.Tables("SELDESG_MCIA")))
            End If
            If (Not (ds.Tables("SEL_ALMACENAJE")) Is Nothing) Then
                MyBase.Tables.Add(New SEL_ALMACENAJEDataTable(ds.Tables("SEL_ALMACENAJE")))
            End If
            If (Not (ds.Tables("SEL_FACTURAS_ALM")) Is Nothing) Then
                MyBase.Tables.Add(New SEL_FACTURAS_ALMDataTable(ds.Tables("SEL_FACTURAS_ALM")))
            End If
            If (Not (ds.Tables("CONOCIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New CONOCIMIENTOSDataTable(ds.Tables("CONOCIMIENTOS")))
            End If
            If (Not (ds.Tables("PROFORMA_ALM")) Is Nothing) Then
                MyBase.Tables.Add(New PROFORMA_ALMDataTable(ds.Tables("PROFORMA_ALM")))
            End If
            If (Not (ds.Tables("LIBERACIONES")) Is Nothing) Then
                MyBase.Tables.Add(New LIBERACIONESDataTable(ds.Tables("LIBERACIONES")))
            End If
            If (Not (ds.Tables("SOLICITUD_ENTRADA")) Is Nothing) Then
                MyBase.Tables.Add(New SOLICITUD_ENTRADADataTable(ds.Tables("SOLICITUD_ENTRADA")))
            End If
            If (Not (ds.Tables("DET_SOLICITUD_ENTRADA")) Is Nothing) Then
                MyBase.Tables.Add(New DET_SOLICITUD_ENTRADADataTable(ds.Tables("DET_SOLICITUD_ENTRADA")))
            End If
            If (Not (ds.Tables("ARCHIVO_VINS")) Is Nothing) Then
                MyBase.Tables.Add(New ARCHIVO_VINSDataTable(ds.Tables("ARCHIVO_VINS")))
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
        Me.tableFONDEADOS = CType(MyBase.Tables("FONDEADOS"),FONDEADOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFONDEADOS) Is Nothing) Then
                Me.tableFONDEADOS.InitVars
            End If
        End If
        Me.tablePROGRAMADOS = CType(MyBase.Tables("PROGRAMADOS"),PROGRAMADOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROGRAMADOS) Is Nothing) Then
                Me.tablePROGRAMADOS.InitVars
            End If
        End If
        Me.tableDISPONIBLES = CType(MyBase.Tables("DISPONIBLES"),DISPONIBLESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDISPONIBLES) Is Nothing) Then
                Me.tableDISPONIBLES.InitVars
            End If
        End If
        Me.tableATRACADOS = CType(MyBase.Tables("ATRACADOS"),ATRACADOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableATRACADOS) Is Nothing) Then
                Me.tableATRACADOS.InitVars
            End If
        End If
        Me.tableNAVIERA = CType(MyBase.Tables("NAVIERA"),NAVIERADataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAVIERA) Is Nothing) Then
                Me.tableNAVIERA.InitVars
            End If
        End If
        Me.tableFACTURA = CType(MyBase.Tables("FACTURA"),FACTURADataTable)
        If (initTable = true) Then
            If (Not (Me.tableFACTURA) Is Nothing) Then
                Me.tableFACTURA.InitVars
            End If
        End If
        Me.tablePROFORMA = CType(MyBase.Tables("PROFORMA"),PROFORMADataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROFORMA) Is Nothing) Then
                Me.tablePROFORMA.InitVars
            End If
        End If
        Me.tablePAGODESG_MCIA = CType(MyBase.Tables("PAGODESG_MCIA"),PAGODESG_MCIADataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAGODESG_MCIA) Is Nothing) Then
                Me.tablePAGODESG_MCIA.InitVars
            End If
        End If
        Me.tableSELDESG_MCIA = CType(MyBase.Tables("SELDESG_MCIA"),SELDESG_MCIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSELDESG_MCIA) Is Nothing) Then
                Me.tableSELDESG_MCIA.InitVars
            End If
        End If
        Me.tableSEL_ALMACENAJE = CType(MyBase.Tables("SEL_ALMACENAJE"),SEL_ALMACENAJEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEL_ALMACENAJE) Is Nothing) Then
                Me.tableSEL_ALMACENAJE.InitVars
            End If
        End If
        Me.tableSEL_FACTURAS_ALM = CType(MyBase.Tables("SEL_FACTURAS_ALM"),SEL_FACTURAS_ALMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEL_FACTURAS_ALM) Is Nothing) Then
                Me.tableSEL_FACTURAS_ALM.InitVars
            End If
        End If
        Me.tableCONOCIMIENTOS = CType(MyBase.Tables("CONOCIMIENTOS"),CONOCIMIENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONOCIMIENTOS) Is Nothing) Then
                Me.tableCONOCIMIENTOS.InitVars
            End If
        End If
        Me.tablePROFORMA_ALM = CType(MyBase.Tables("PROFORMA_ALM"),PROFORMA_ALMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROFORMA_ALM) Is Nothing) Then
                Me.tablePROFORMA_ALM.InitVars
            End If
        End If
        Me.tableLIBERACIONES = CType(MyBase.Tables("LIBERACIONES"),LIBERACIONESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLIBERACIONES) Is Nothing) Then
                Me.tableLIBERACIONES.InitVars
            End If
        End If
        Me.tableSOLICITUD_ENTRADA = CType(MyBase.Tables("SOLICITUD_ENTRADA"),SOLICITUD_ENTRADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLICITUD_ENTRADA) Is Nothing) Then
                Me.tableSOLICITUD_ENTRADA.InitVars
            End If
        End If
        Me.tableDET_SOLICITUD_ENTRADA = CType(MyBase.Tables("DET_SOLICITUD_ENTRADA"),DET_SOLICITUD_ENTRADADataTable)
        If (initTable = true) Then
            If (Not (Me.tableDET_SOLICITUD_ENTRADA) Is Nothing) Then
                Me.tableDET_SOLICITUD_ENTRADA.InitVars
            End If
        End If
        Me.tableARCHIVO_VINS = CType(MyBase.Tables("ARCHIVO_VINS"),ARCHIVO_VINSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARCHIVO_VINS) Is Nothing) Then
                Me.tableARCHIVO_VINS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_Fondeados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_Fondeados.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFONDEADOS = New FONDEADOSDataTable()
        MyBase.Tables.Add(Me.tableFONDEADOS)
        Me.tablePROGRAMADOS = New PROGRAMADOSDataTable()
        MyBase.Tables.Add(Me.tablePROGRAMADOS)
        Me.tableDISPONIBLES = New DISPONIBLESDataTable()
        MyBase.Tables.Add(Me.tableDISPONIBLES)
        Me.tableATRACADOS = New ATRACADOSDataTable()
        MyBase.Tables.Add(Me.tableATRACADOS)
        Me.tableNAVIERA = New NAVIERADataTable()
        MyBase.Tables.Add(Me.tableNAVIERA)
        Me.tableFACTURA = New FACTURADataTable()
        MyBase.Tables.Add(Me.tableFACTURA)
        Me.tablePROFORMA = New PROFORMADataTable()
        MyBase.Tables.Add(Me.tablePROFORMA)
        Me.tablePAGODESG_MCIA = New PAGODESG_MCIADataTable()
        MyBase.Tables.Add(Me.tablePAGODESG_MCIA)
        Me.tableSELDESG_MCIA = New SELDESG_MCIADataTable()
        MyBase.Tables.Add(Me.tableSELDESG_MCIA)
        Me.tableSEL_ALMACENAJE = New SEL_ALMACENAJEDataTable()
        MyBase.Tables.Add(Me.tableSEL_ALMACENAJE)
        Me.tableSEL_FACTURAS_ALM = New SEL_FACTURAS_ALMDataTable()
        MyBase.Tables.Add(Me.tableSEL_FACTURAS_ALM)
        Me.tableCONOCIMIENTOS = New CONOCIMIENTOSDataTable()
        MyBase.Tables.Add(Me.tableCONOCIMIENTOS)
        Me.tablePROFORMA_ALM = New PROFORMA_ALMDataTable()
        MyBase.Tables.Add(Me.tablePROFORMA_ALM)
        Me.tableLIBERACIONES = New LIBERACIONESDataTable()
        MyBase.Tables.Add(Me.tableLIBERACIONES)
        Me.tableSOLICITUD_ENTRADA = New SOLICITUD_ENTRADADataTable()
        MyBase.Tables.Add(Me.tableSOLICITUD_ENTRADA)
        Me.tableDET_SOLICITUD_ENTRADA = New DET_SOLICITUD_ENTRADADataTable()
        MyBase.Tables.Add(Me.tableDET_SOLICITUD_ENTRADA)
        Me.tableARCHIVO_VINS = New ARCHIVO_VINSDataTable()
        MyBase.Tables.Add(Me.tableARCHIVO_VINS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFONDEADOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePROGRAMADOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDISPONIBLES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeATRACADOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNAVIERA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFACTURA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePROFORMA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePAGODESG_MCIA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSELDESG_MCIA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSEL_ALMACENAJE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSEL_FACTURAS_ALM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONOCIMIENTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePROFORMA_ALM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLIBERACIONES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSOLICITUD_ENTRADA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDET_SOLICITUD_ENTRADA() As Boolean
        Return false
    End Function
    
End Class
