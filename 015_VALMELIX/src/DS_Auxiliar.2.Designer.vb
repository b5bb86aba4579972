Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MCIA_CLIENTE_SEL() As MCIA_CLIENTE_SELDataTable
        Get
            Return Me.tableMCIA_CLIENTE_SEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PLANEACION() As PLANEACIONDataTable
        Get
            Return Me.tablePLANEACION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACTAPLANEACION() As ACTAPLANEACIONDataTable
        Get
            Return Me.tableACTAPLANEACION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACTAPLANEACION_CARGA() As ACTAPLANEACION_CARGADataTable
        Get
            Return Me.tableACTAPLANEACION_CARGA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECINTOSIMPO() As RECINTOSIMPODataTable
        Get
            Return Me.tableRECINTOSIMPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECINTOSEXPO() As RECINTOSEXPODataTable
        Get
            Return Me.tableRECINTOSEXPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARCHIVOS() As ARCHIVOSDataTable
        Get
            Return Me.tableARCHIVOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ADUANAMULTIPLE_IMPRESION() As ADUANAMULTIPLE_IMPRESIONDataTable
        Get
            Return Me.tableADUANAMULTIPLE_IMPRESION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SOLUSUARIOS() As SOLUSUARIOSDataTable
        Get
            Return Me.tableSOLUSUARIOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESCENT() As CONTENEDORESCENTDataTable
        Get
            Return Me.tableCONTENEDORESCENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESCSAL() As CONTENEDORESCSALDataTable
        Get
            Return Me.tableCONTENEDORESCSAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESCSALIMO() As CONTENEDORESCSALIMODataTable
        Get
            Return Me.tableCONTENEDORESCSALIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTENEDORESCENTIMO() As CONTENEDORESCENTIMODataTable
        Get
            Return Me.tableCONTENEDORESCENTIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUCENTIMO() As CARGASUCENTIMODataTable
        Get
            Return Me.tableCARGASUCENTIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUCENT() As CARGASUCENTDataTable
        Get
            Return Me.tableCARGASUCENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUCSAL() As CARGASUCSALDataTable
        Get
            Return Me.tableCARGASUCSAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARGASUCSALIMO() As CARGASUCSALIMODataTable
        Get
            Return Me.tableCARGASUCSALIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MANIOBRISTASCENT() As MANIOBRISTASCENTDataTable
        Get
            Return Me.tableMANIOBRISTASCENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MANIOBRISTASCSAL() As MANIOBRISTASCSALDataTable
        Get
            Return Me.tableMANIOBRISTASCSAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EQUIPOSCENT() As EQUIPOSCENTDataTable
        Get
            Return Me.tableEQUIPOSCENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EQUIPOSCSAL() As EQUIPOSCSALDataTable
        Get
            Return Me.tableEQUIPOSCSAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AGADUANALCENT() As AGADUANALCENTDataTable
        Get
            Return Me.tableAGADUANALCENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AGADUANALCSAL() As AGADUANALCSALDataTable
        Get
            Return Me.tableAGADUANALCSAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VEHICULOSCENT() As VEHICULOSCENTDataTable
        Get
            Return Me.tableVEHICULOSCENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VEHICULOSCSAL() As VEHICULOSCSALDataTable
        Get
            Return Me.tableVEHICULOSCSAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECINTOSCENT() As RECINTOSCENTDataTable
        Get
            Return Me.tableRECINTOSCENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECINTOSCSAL() As RECINTOSCSALDataTable
        Get
            Return Me.tableRECINTOSCSAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MAN_SELECT() As MAN_SELECTDataTable
        Get
            Return Me.tableMAN_SELECT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAVIERACENT() As NAVIERACENTDataTable
        Get
            Return Me.tableNAVIERACENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAVIERACSAL() As NAVIERACSALDataTable
        Get
            Return Me.tableNAVIERACSAL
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
        Dim cln As DS_Auxiliar = CType(MyBase.Clone,DS_Auxiliar)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
    
End Class
