'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_Auxiliar"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Private tableINCIDENCIAS As INCIDENCIASDataTable
    
    Private tableEDO_SALDO As EDO_SALDODataTable
    
    Private tableEDO_MERCANCIA As EDO_MERCANCIADataTable
    
    Private tableREG_EMPRESA As REG_EMPRESADataTable
    
    Private tableREG_USUARIO As REG_USUARIODataTable
    
    Private tableMANIOBRISTASEXPO As MANIOBRISTASEXPODataTable
    
    Private tableMANIOBRISTASIMPO As MANIOBRISTASIMPODataTable
    
    Private tableNAVIERAEXPO As NAVIERAEXPODataTable
    
    Private tableNAVIERAIMPO As NAVIERAIMPODataTable
    
    Private tableVEHICULOSEXPO As VEHICULOSEXPODataTable
    
    Private tableVEHICULOSIMPO As VEHICULOSIMPODataTable
    
    Private tableCARGASUEXPO As CARGASUEXPODataTable
    
    Private tableCARGASUIMPO As CARGASUIMPODataTable
    
    Private tableCONTENEDORESEXPO As CONTENEDORESEXPODataTable
    
    Private tableCONTENEDORESIMPO As CONTENEDORESIMPODataTable
    
    Private tableEQUIPOSEXPO As EQUIPOSEXPODataTable
    
    Private tableEQUIPOSIMPO As EQUIPOSIMPODataTable
    
    Private tableAGADUANALEXPO As AGADUANALEXPODataTable
    
    Private tableAGADUANALIMPO As AGADUANALIMPODataTable
    
    Private tableCONTENEDORESIMPOIMO As CONTENEDORESIMPOIMODataTable
    
    Private tableCONTENEDORESEXPOIMO As CONTENEDORESEXPOIMODataTable
    
    Private tableCARGASUEXPOIMO As CARGASUEXPOIMODataTable
    
    Private tableCARGASUIMPOIMO As CARGASUIMPOIMODataTable
    
    Private tableMCIA_CLIENTE As MCIA_CLIENTEDataTable
    
    Private tableMCIA_CLIENTE_SEL As MCIA_CLIENTE_SELDataTable
    
    Private tablePLANEACION As PLANEACIONDataTable
    
    Private tableACTAPLANEACION As ACTAPLANEACIONDataTable
    
    Private tableACTAPLANEACION_CARGA As ACTAPLANEACION_CARGADataTable
    
    Private tableRECINTOSIMPO As RECINTOSIMPODataTable
    
    Private tableRECINTOSEXPO As RECINTOSEXPODataTable
    
    Private tableARCHIVOS As ARCHIVOSDataTable
    
    Private tableADUANAMULTIPLE_IMPRESION As ADUANAMULTIPLE_IMPRESIONDataTable
    
    Private tableSOLUSUARIOS As SOLUSUARIOSDataTable
    
    Private tableCONTENEDORESCENT As CONTENEDORESCENTDataTable
    
    Private tableCONTENEDORESCSAL As CONTENEDORESCSALDataTable
    
    Private tableCONTENEDORESCSALIMO As CONTENEDORESCSALIMODataTable
    
    Private tableCONTENEDORESCENTIMO As CONTENEDORESCENTIMODataTable
    
    Private tableCARGASUCENTIMO As CARGASUCENTIMODataTable
    
    Private tableCARGASUCENT As CARGASUCENTDataTable
    
    Private tableCARGASUCSAL As CARGASUCSALDataTable
    
    Private tableCARGASUCSALIMO As CARGASUCSALIMODataTable
    
    Private tableMANIOBRISTASCENT As MANIOBRISTASCENTDataTable
    
    Private tableMANIOBRISTASCSAL As MANIOBRISTASCSALDataTable
    
    Private tableEQUIPOSCENT As EQUIPOSCENTDataTable
    
    Private tableEQUIPOSCSAL As EQUIPOSCSALDataTable
    
    Private tableAGADUANALCENT As AGADUANALCENTDataTable
    
    Private tableAGADUANALCSAL As AGADUANALCSALDataTable
    
    Private tableVEHICULOSCENT As VEHICULOSCENTDataTable
    
    Private tableVEHICULOSCSAL As VEHICULOSCSALDataTable
    
    Private tableRECINTOSCENT As RECINTOSCENTDataTable
    
    Private tableRECINTOSCSAL As RECINTOSCSALDataTable
    
    Private tableMAN_SELECT As MAN_SELECTDataTable
    
    Private tableNAVIERACENT As NAVIERACENTDataTable
    
    Private tableNAVIERACSAL As NAVIERACSALDataTable
    
    Private relationFK_EDO_SALDO_EDO_MERCANCIA As Global.System.Data.DataRelation
    
    Private relationFK_REG_EMPRESA_REG_USUARIO As Global.System.Data.DataRelation
    
    Private relationFK_ACTAPLANEACION_ACTAPLANEACION_CARGA As Global.System.Data.DataRelation
    
    Private relationCARGASU_CARGASUIMO As Global.System.Data.DataRelation
    
    Private relationCONTENEDORES_CONTENEDORESIMO As Global.System.Data.DataRelation
    
    Private relationCONTENEDORESIMPO_CONTENEDORESIMPOIMO As Global.System.Data.DataRelation
    
    Private relationCARGASUIMPO_CARGASUIMPOIMO As Global.System.Data.DataRelation
    
    Private relationCONTENEDORESCENT_CONTENEDORESCENTIMO As Global.System.Data.DataRelation
    
    Private relationCONTENEDORESCSAL_CONTENEDORESCSALIMO As Global.System.Data.DataRelation
    
    Private relationCARGASUCENT_CARGASUCENTIMO As Global.System.Data.DataRelation
    
    Private relationCARGASUCSAL_CARGASUCSALIMO As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("INCIDENCIAS")) Is Nothing) Then
                MyBase.Tables.Add(New INCIDENCIASDataTable(ds.Tables("INCIDENCIAS")))
            End If
            If (Not (ds.Tables("EDO_SALDO")) Is Nothing) Then
                MyBase.Tables.Add(New EDO_SALDODataTable(ds.Tables("EDO_SALDO")))
            End If
            If (Not (ds.Tables("EDO_MERCANCIA")) Is Nothing) Then
                MyBase.Tables.Add(New EDO_MERCANCIADataTable(ds.Tables("EDO_MERCANCIA")))
            End If
            If (Not (ds.Tables("REG_EMPRESA")) Is Nothing) Then
                MyBase.Tables.Add(New REG_EMPRESADataTable(ds.Tables("REG_EMPRESA")))
            End If
            If (Not (ds.Tables("REG_USUARIO")) Is Nothing) Then
                MyBase.Tables.Add(New REG_USUARIODataTable(ds.Tables("REG_USUARIO")))
            End If
            If (Not (ds.Tables("MANIOBRISTASEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASEXPODataTable(ds.Tables("MANIOBRISTASEXPO")))
            End If
            If (Not (ds.Tables("MANIOBRISTASIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASIMPODataTable(ds.Tables("MANIOBRISTASIMPO")))
            End If
            If (Not (ds.Tables("NAVIERAEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERAEXPODataTable(ds.Tables("NAVIERAEXPO")))
            End If
            If (Not (ds.Tables("NAVIERAIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERAIMPODataTable(ds.Tables("NAVIERAIMPO")))
            End If
            If (Not (ds.Tables("VEHICULOSEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSEXPODataTable(ds.Tables("VEHICULOSEXPO")))
            End If
            If (Not (ds.Tables("VEHICULOSIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSIMPODataTable(ds.Tables("VEHICULOSIMPO")))
            End If
            If (Not (ds.Tables("CARGASUEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUEXPODataTable(ds.Tables("CARGASUEXPO")))
            End If
            If (Not (ds.Tables("CARGASUIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUIMPODataTable(ds.Tables("CARGASUIMPO")))
            End If
            If (Not (ds.Tables("CONTENEDORESEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESEXPODataTable(ds.Tables("CONTENEDORESEXPO")))
            End If
            If (Not (ds.Tables("CONTENEDORESIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESIMPODataTable(ds.Tables("CONTENEDORESIMPO")))
            End If
            If (Not (ds.Tables("EQUIPOSEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSEXPODataTable(ds.Tables("EQUIPOSEXPO")))
            End If
            If (Not (ds.Tables("EQUIPOSIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSIMPODataTable(ds.Tables("EQUIPOSIMPO")))
            End If
            If (Not (ds.Tables("AGADUANALEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New AGADUANALEXPODataTable(ds.Tables("AGADUANALEXPO")))
            End If
            If (Not (ds.Tables("AGADUANALIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New AGADUANALIMPODataTable(ds.Tables("AGADUANALIMPO")))
            End If
            If (Not (ds.Tables("CONTENEDORESIMPOIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESIMPOIMODataTable(ds.Tables("CONTENEDORESIMPOIMO")))
            End If
            If (Not (ds.Tables("CONTENEDORESEXPOIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESEXPOIMODataTable(ds.Tables("CONTENEDORESEXPOIMO")))
            End If
            If (Not (ds.Tables("CARGASUEXPOIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUEXPOIMODataTable(ds.Tables("CARGASUEXPOIMO")))
            End If
            If (Not (ds.Tables("CARGASUIMPOIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUIMPOIMODataTable(ds.Tables("CARGASUIMPOIMO")))
            End If
            If (Not (ds.Tables("MCIA_CLIENTE")) Is Nothing) Then
                MyBase.Tables.Add(New MCIA_CLIENTEDataTable(ds.Tables("MCIA_CLIENTE")))
            End If
            If (Not (ds.Tables("MCIA_CLIENTE_SEL")) Is Nothing) Then
                MyBase.Tables.Add(New MCIA_CLIENTE_SELDataTable(ds.Tables("MCIA_CLIENTE_SEL")))
            End If
            If (Not (ds.Tables("PLANEACION")) Is Nothing) Then
                MyBase.Tables.Add(New PLANEACIONDataTable(ds.Tables("PLANEACION")))
            End If
            If (Not (ds.Tables("ACTAPLANEACION")) Is Nothing) Then
                MyBase.Tables.Add(New ACTAPLANEACIONDataTable(ds.Tables("ACTAPLANEACION")))
            End If
            If (Not (ds.Tables("ACTAPLANEACION_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New ACTAPLANEACION_CARGADataTable(ds.Tables("ACTAPLANEACION_CARGA")))
            End If
            If (Not (ds.Tables("RECINTOSIMPO")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSIMPODataTable(ds.Tables("RECINTOSIMPO")))
            End If
            If (Not (ds.Tables("RECINTOSEXPO")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSEXPODataTable(ds.Tables("RECINTOSEXPO")))
            End If
            If (Not (ds.Tables("ARCHIVOS")) Is Nothing) Then
                MyBase.Tables.Add(New ARCHIVOSDataTable(ds.Tables("ARCHIVOS")))
            End If
            If (Not (ds.Tables("ADUANAMULTIPLE_IMPRESION")) Is Nothing) Then
                MyBase.Tables.Add(New ADUANAMULTIPLE_IMPRESIONDataTable(ds.Tables("ADUANAMULTIPLE_IMPRESION")))
            End If
            If (Not (ds.Tables("SOLUSUARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New SOLUSUARIOSDataTable(ds.Tables("SOLUSUARIOS")))
            End If
            If (Not (ds.Tables("CONTENEDORESCENT")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESCENTDataTable(ds.Tables("CONTENEDORESCENT")))
            End If
            If (Not (ds.Tables("CONTENEDORESCSAL")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESCSALDataTable(ds.Tables("CONTENEDORESCSAL")))
            End If
            If (Not (ds.Tables("CONTENEDORESCSALIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESCSALIMODataTable(ds.Tables("CONTENEDORESCSALIMO")))
            End If
            If (Not (ds.Tables("CONTENEDORESCENTIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CONTENEDORESCENTIMODataTable(ds.Tables("CONTENEDORESCENTIMO")))
            End If
            If (Not (ds.Tables("CARGASUCENTIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUCENTIMODataTable(ds.Tables("CARGASUCENTIMO")))
            End If
            If (Not (ds.Tables("CARGASUCENT")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUCENTDataTable(ds.Tables("CARGASUCENT")))
            End If
            If (Not (ds.Tables("CARGASUCSAL")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUCSALDataTable(ds.Tables("CARGASUCSAL")))
            End If
            If (Not (ds.Tables("CARGASUCSALIMO")) Is Nothing) Then
                MyBase.Tables.Add(New CARGASUCSALIMODataTable(ds.Tables("CARGASUCSALIMO")))
            End If
            If (Not (ds.Tables("MANIOBRISTASCENT")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASCENTDataTable(ds.Tables("MANIOBRISTASCENT")))
            End If
            If (Not (ds.Tables("MANIOBRISTASCSAL")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASCSALDataTable(ds.Tables("MANIOBRISTASCSAL")))
            End If
            If (Not (ds.Tables("EQUIPOSCENT")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSCENTDataTable(ds.Tables("EQUIPOSCENT")))
            End If
            If (Not (ds.Tables("EQUIPOSCSAL")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSCSALDataTable(ds.Tables("EQUIPOSCSAL")))
            End If
            If (Not (ds.Tables("AGADUANALCENT")) Is Nothing) Then
                MyBase.Tables.Add(New AGADUANALCENTDataTable(ds.Tables("AGADUANALCENT")))
            End If
            If (Not (ds.Tables("AGADUANALCSAL")) Is Nothing) Then
                MyBase.Tables.Add(New AGADUANALCSALDataTable(ds.Tables("AGADUANALCSAL")))
            End If
            If (Not (ds.Tables("VEHICULOSCENT")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSCENTDataTable(ds.Tables("VEHICULOSCENT")))
            End If
            If (Not (ds.Tables("VEHICULOSCSAL")) Is Nothing) Then
                MyBase.Tables.Add(New VEHICULOSCSALDataTable(ds.Tables("VEHICULOSCSAL")))
            End If
            If (Not (ds.Tables("RECINTOSCENT")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSCENTDataTable(ds.Tables("RECINTOSCENT")))
            End If
            If (Not (ds.Tables("RECINTOSCSAL")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSCSALDataTable(ds.Tables("RECINTOSCSAL")))
            End If
            If (Not (ds.Tables("MAN_SELECT")) Is Nothing) Then
                MyBase.Tables.Add(New MAN_SELECTDataTable(ds.Tables("MAN_SELECT")))
            End If
            If (Not (ds.Tables("NAVIERACENT")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERACENTDataTable(ds.Tables("NAVIERACENT")))
            End If
            If (Not (ds.Tables("NAVIERACSAL")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERACSALDataTable(ds.Tables("NAVIERACSAL")))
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
    Public ReadOnly Property INCIDENCIAS() As INCIDENCIASDataTable
        Get
            Return Me.tableINCIDENCIAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDO_SALDO() As EDO_SALDODataTable
        Get
            Return Me.tableEDO_SALDO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDO_MERCANCIA() As EDO_MERCANCIADataTable
        Get
            Return Me.tableEDO_MERCANCIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REG_EMPRESA() As REG_EMPRESADataTable
        Get
            Return Me.tableREG_EMPRESA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REG_USUARIO() As REG_USUARIODataTable
        Get
            Return Me.tableREG_USUARIO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MANIOBRISTASEXPO() As MANIOBRISTASEXPODataTable
        Get
            Return Me.tableMANIOBRISTASEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MANIOBRISTASIMPO() As MANIOBRISTASIMPODataTable
        Get
            Return Me.tableMANIOBRISTASIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAVIERAEXPO() As NAVIERAEXPODataTable
        Get
            Return Me.tableNAVIERAEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAVIERAIMPO() As NAVIERAIMPODataTable
        Get
            Return Me.tableNAVIERAIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VEHICULOSEXPO() As VEHICULOSEXPODataTable
        Get
            Return Me.tableVEHICULOSEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VEHICULOSIMPO() As VEHICULOSIMPODataTable
        Get
            Return Me.tableVEHICULOSIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUEXPO() As CARGASUEXPODataTable
        Get
            Return Me.tableCARGASUEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUIMPO() As CARGASUIMPODataTable
        Get
            Return Me.tableCARGASUIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESEXPO() As CONTENEDORESEXPODataTable
        Get
            Return Me.tableCONTENEDORESEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESIMPO() As CONTENEDORESIMPODataTable
        Get
            Return Me.tableCONTENEDORESIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EQUIPOSEXPO() As EQUIPOSEXPODataTable
        Get
            Return Me.tableEQUIPOSEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EQUIPOSIMPO() As EQUIPOSIMPODataTable
        Get
            Return Me.tableEQUIPOSIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AGADUANALEXPO() As AGADUANALEXPODataTable
        Get
            Return Me.tableAGADUANALEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AGADUANALIMPO() As AGADUANALIMPODataTable
        Get
            Return Me.tableAGADUANALIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESIMPOIMO() As CONTENEDORESIMPOIMODataTable
        Get
            Return Me.tableCONTENEDORESIMPOIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESEXPOIMO() As CONTENEDORESEXPOIMODataTable
        Get
            Return Me.tableCONTENEDORESEXPOIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUEXPOIMO() As CARGASUEXPOIMODataTable
        Get
            Return Me.tableCARGASUEXPOIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUIMPOIMO() As CARGASUIMPOIMODataTable
        Get
            Return Me.tableCARGASUIMPOIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MCIA_CLIENTE() As MCIA_CLIENTEDataTable
        Get
            Return Me.tableMCIA_CLIENTE
        End Get
    End Property
    
End Class
