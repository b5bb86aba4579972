Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Private tableNAVIERAS As NAVIERASDataTable
    
    Private tableRECINTOS As RECINTOSDataTable
    
    Private tablePILOTOS As PILOTOSDataTable
    
    Private tableREMOLCADORES As REMOLCADORESDataTable
    
    Private tableROLESUSUARIO As ROLESUSUARIODataTable
    
    Private tableEMP_PILOTOS As EMP_PILOTOSDataTable
    
    Private tableEMP_REMOLCADORES As EMP_REMOLCADORESDataTable
    
    Private tableBUQUESPROGRAMADOSPORID As BUQUESPROGRAMADOSPORIDDataTable
    
    Private tableEMP_MANIOBRISTAS As EMP_MANIOBRISTASDataTable
    
    Private tablePAISES As PAISESDataTable
    
    Private tableCONFIGURACION_SAMM3 As CONFIGURACION_SAMM3DataTable
    
    Private tableIMO As IMODataTable
    
    Private tableIMODIVISION As IMODIVISIONDataTable
    
    Private tableTIPOS_ARTICULOS As TIPOS_ARTICULOSDataTable
    
    Private tableDEMORAS As DEMORASDataTable
    
    Private tableSUCESOS As SUCESOSDataTable
    
    Private tableMODELOS As MODELOSDataTable
    
    Private tableTIPOSMOV As TIPOSMOVDataTable
    
    Private tableCONCEPTOSMOV As CONCEPTOSMOVDataTable
    
    Private tableTERMINO_CARGA As TERMINO_CARGADataTable
    
    Private tableAREAS_ALM As AREAS_ALMDataTable
    
    Private tableTIPOSOLICITUD_ACCESO As TIPOSOLICITUD_ACCESODataTable
    
    Private tableTIPOTRAMITE_ACCESO As TIPOTRAMITE_ACCESODataTable
    
    Private tableTIPOPERSONAL_ACCESO As TIPOPERSONAL_ACCESODataTable
    
    Private tableTIPOACCESO_PERSONAL As TIPOACCESO_PERSONALDataTable
    
    Private tableTIPOEMPRESA_ACCESO As TIPOEMPRESA_ACCESODataTable
    
    Private tableAREA_ACCESO As AREA_ACCESODataTable
    
    Private tableTIPOSOLICITUD_TRAMITE As TIPOSOLICITUD_TRAMITEDataTable
    
    Private tableTIPOARCHIVO_ACCESO As TIPOARCHIVO_ACCESODataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property NAVIERAS() As NAVIERASDataTable
        Get
            Return Me.tableNAVIERAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RECINTOS() As RECINTOSDataTable
        Get
            Return Me.tableRECINTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PILOTOS() As PILOTOSDataTable
        Get
            Return Me.tablePILOTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property REMOLCADORES() As REMOLCADORESDataTable
        Get
            Return Me.tableREMOLCADORES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ROLESUSUARIO() As ROLESUSUARIODataTable
        Get
            Return Me.tableROLESUSUARIO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMP_PILOTOS() As EMP_PILOTOSDataTable
        Get
            Return Me.tableEMP_PILOTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMP_REMOLCADORES() As EMP_REMOLCADORESDataTable
        Get
            Return Me.tableEMP_REMOLCADORES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BUQUESPROGRAMADOSPORID() As BUQUESPROGRAMADOSPORIDDataTable
        Get
            Return Me.tableBUQUESPROGRAMADOSPORID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property EMP_MANIOBRISTAS() As EMP_MANIOBRISTASDataTable
        Get
            Return Me.tableEMP_MANIOBRISTAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PAISES() As PAISESDataTable
        Get
            Return Me.tablePAISES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CONFIGURACION_SAMM3() As CONFIGURACION_SAMM3DataTable
        Get
            Return Me.tableCONFIGURACION_SAMM3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property IMO() As IMODataTable
        Get
            Return Me.tableIMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property IMODIVISION() As IMODIVISIONDataTable
        Get
            Return Me.tableIMODIVISION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOS_ARTICULOS() As TIPOS_ARTICULOSDataTable
        Get
            Return Me.tableTIPOS_ARTICULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DEMORAS() As DEMORASDataTable
        Get
            Return Me.tableDEMORAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SUCESOS() As SUCESOSDataTable
        Get
            Return Me.tableSUCESOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property MODELOS() As MODELOSDataTable
        Get
            Return Me.tableMODELOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOSMOV() As TIPOSMOVDataTable
        Get
            Return Me.tableTIPOSMOV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CONCEPTOSMOV() As CONCEPTOSMOVDataTable
        Get
            Return Me.tableCONCEPTOSMOV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TERMINO_CARGA() As TERMINO_CARGADataTable
        Get
            Return Me.tableTERMINO_CARGA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AREAS_ALM() As AREAS_ALMDataTable
        Get
            Return Me.tableAREAS_ALM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOSOLICITUD_ACCESO() As TIPOSOLICITUD_ACCESODataTable
        Get
            Return Me.tableTIPOSOLICITUD_ACCESO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOTRAMITE_ACCESO() As TIPOTRAMITE_ACCESODataTable
        Get
            Return Me.tableTIPOTRAMITE_ACCESO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOPERSONAL_ACCESO() As TIPOPERSONAL_ACCESODataTable
        Get
            Return Me.tableTIPOPERSONAL_ACCESO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOACCESO_PERSONAL() As TIPOACCESO_PERSONALDataTable
        Get
            Return Me.tableTIPOACCESO_PERSONAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOEMPRESA_ACCESO() As TIPOEMPRESA_ACCESODataTable
        Get
            Return Me.tableTIPOEMPRESA_ACCESO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AREA_ACCESO() As AREA_ACCESODataTable
        Get
            Return Me.tableAREA_ACCESO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOSOLICITUD_TRAMITE() As TIPOSOLICITUD_TRAMITEDataTable
        Get
            Return Me.tableTIPOSOLICITUD_TRAMITE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TIPOARCHIVO_ACCESO() As TIPOARCHIVO_ACCESODataTable
        Get
            Return Me.tableTIPOARCHIVO_ACCESO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Catalogos = CType(MyBase.Clone,Catalogos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("PUERTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTOSDataTable(ds.Tables("PUERTOS")))
            End If
            If (Not (ds.Tables("AGENTE_ADUANAL")) Is Nothing) Then
                MyBase.Tables.Add(New AGENTE_ADUANALDataTable(ds.Tables("AGENTE_ADUANAL")))
            End If
            If (Not (ds.Tables("PUERTO_SAM3")) Is Nothing) Then
                MyBase.Tables.Add(New PUERTO_SAM3DataTable(ds.Tables("PUERTO_SAM3")))
            End If
            If (Not (ds.Tables("BUQUES")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESDataTable(ds.Tables("BUQUES")))
            End If
            If (Not (ds.Tables("EMBALAJES")) Is Nothing) Then
                MyBase.Tables.Add(New EMBALAJESDataTable(ds.Tables("EMBALAJES")))
            End If
            If (Not (ds.Tables("ROLESEMPRESA")) Is Nothing) Then
                MyBase.Tables.Add(New ROLESEMPRESADataTable(ds.Tables("ROLESEMPRESA")))
            End If
            If (Not (ds.Tables("TIPOS_CONTENEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_CONTENEDORDataTable(ds.Tables("TIPOS_CONTENEDOR")))
            End If
            If (Not (ds.Tables("PRODUCTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUCTOSDataTable(ds.Tables("PRODUCTOS")))
            End If
            If (Not (ds.Tables("EMPRESAS")) Is Nothing) Then
                MyBase.Tables.Add(New EMPRESASDataTable(ds.Tables("EMPRESAS")))
            End If
            If (Not (ds.Tables("TIPO_DOCUMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TIPO_DOCUMENTOSDataTable(ds.Tables("TIPO_DOCUMENTOS")))
            End If
            If (Not (ds.Tables("ESTADOSDOC")) Is Nothing) Then
                MyBase.Tables.Add(New ESTADOSDOCDataTable(ds.Tables("ESTADOSDOC")))
            End If
            If (Not (ds.Tables("EMPRESA_ROL")) Is Nothing) Then
                MyBase.Tables.Add(New EMPRESA_ROLDataTable(ds.Tables("EMPRESA_ROL")))
            End If
            If (Not (ds.Tables("TIPOS_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_CARGADataTable(ds.Tables("TIPOS_CARGA")))
            End If
            If (Not (ds.Tables("TRANSPORTES")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSPORTESDataTable(ds.Tables("TRANSPORTES")))
            End If
            If (Not (ds.Tables("EMP_TRANSPORTES")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_TRANSPORTESDataTable(ds.Tables("EMP_TRANSPORTES")))
            End If
            If (Not (ds.Tables("EMP_RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_RECINTOSDataTable(ds.Tables("EMP_RECINTOS")))
            End If
            If (Not (ds.Tables("REGIMENES")) Is Nothing) Then
                MyBase.Tables.Add(New REGIMENESDataTable(ds.Tables("REGIMENES")))
            End If
            If (Not (ds.Tables("AREAS")) Is Nothing) Then
                MyBase.Tables.Add(New AREASDataTable(ds.Tables("AREAS")))
            End If
            If (Not (ds.Tables("BUQUESATRACADOS")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESATRACADOSDataTable(ds.Tables("BUQUESATRACADOS")))
            End If
            If (Not (ds.Tables("BUQUESFONDEADOS")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESFONDEADOSDataTable(ds.Tables("BUQUESFONDEADOS")))
            End If
            If (Not (ds.Tables("BUQUESHISTORICO")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESHISTORICODataTable(ds.Tables("BUQUESHISTORICO")))
            End If
            If (Not (ds.Tables("BUQUESOPERACION")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESOPERACIONDataTable(ds.Tables("BUQUESOPERACION")))
            End If
            If (Not (ds.Tables("BUQUESPROGRAMADOS")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESPROGRAMADOSDataTable(ds.Tables("BUQUESPROGRAMADOS")))
            End If
            If (Not (ds.Tables("CONDUCTORES")) Is Nothing) Then
                MyBase.Tables.Add(New CONDUCTORESDataTable(ds.Tables("CONDUCTORES")))
            End If
            If (Not (ds.Tables("MUELLESDISPONIBLES")) Is Nothing) Then
                MyBase.Tables.Add(New MUELLESDISPONIBLESDataTable(ds.Tables("MUELLESDISPONIBLES")))
            End If
            If (Not (ds.Tables("EQUIPOS")) Is Nothing) Then
                MyBase.Tables.Add(New EQUIPOSDataTable(ds.Tables("EQUIPOS")))
            End If
            If (Not (ds.Tables("MANIOBRISTAS")) Is Nothing) Then
                MyBase.Tables.Add(New MANIOBRISTASDataTable(ds.Tables("MANIOBRISTAS")))
            End If
            If (Not (ds.Tables("MARCAS")) Is Nothing) Then
                MyBase.Tables.Add(New MARCASDataTable(ds.Tables("MARCAS")))
            End If
            If (Not (ds.Tables("MUELLES")) Is Nothing) Then
                MyBase.Tables.Add(New MUELLESDataTable(ds.Tables("MUELLES")))
            End If
            If (Not (ds.Tables("NAVIERAS")) Is Nothing) Then
                MyBase.Tables.Add(New NAVIERASDataTable(ds.Tables("NAVIERAS")))
            End If
            If (Not (ds.Tables("RECINTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RECINTOSDataTable(ds.Tables("RECINTOS")))
            End If
            If (Not (ds.Tables("PILOTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PILOTOSDataTable(ds.Tables("PILOTOS")))
            End If
            If (Not (ds.Tables("REMOLCADORES")) Is Nothing) Then
                MyBase.Tables.Add(New REMOLCADORESDataTable(ds.Tables("REMOLCADORES")))
            End If
            If (Not (ds.Tables("ROLESUSUARIO")) Is Nothing) Then
                MyBase.Tables.Add(New ROLESUSUARIODataTable(ds.Tables("ROLESUSUARIO")))
            End If
            If (Not (ds.Tables("EMP_PILOTOS")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_PILOTOSDataTable(ds.Tables("EMP_PILOTOS")))
            End If
            If (Not (ds.Tables("EMP_REMOLCADORES")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_REMOLCADORESDataTable(ds.Tables("EMP_REMOLCADORES")))
            End If
            If (Not (ds.Tables("BUQUESPROGRAMADOSPORID")) Is Nothing) Then
                MyBase.Tables.Add(New BUQUESPROGRAMADOSPORIDDataTable(ds.Tables("BUQUESPROGRAMADOSPORID")))
            End If
            If (Not (ds.Tables("EMP_MANIOBRISTAS")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_MANIOBRISTASDataTable(ds.Tables("EMP_MANIOBRISTAS")))
            End If
            If (Not (ds.Tables("PAISES")) Is Nothing) Then
                MyBase.Tables.Add(New PAISESDataTable(ds.Tables("PAISES")))
            End If
            If (Not (ds.Tables("CONFIGURACION_SAMM3")) Is Nothing) Then
                MyBase.Tables.Add(New CONFIGURACION_SAMM3DataTable(ds.Tables("CONFIGURACION_SAMM3")))
            End If
            If (Not (ds.Tables("IMO")) Is Nothing) Then
                MyBase.Tables.Add(New IMODataTable(ds.Tables("IMO")))
            End If
            If (Not (ds.Tables("IMODIVISION")) Is Nothing) Then
                MyBase.Tables.Add(New IMODIVISIONDataTable(ds.Tables("IMODIVISION")))
            End If
            If (Not (ds.Tables("TIPOS_ARTICULOS")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOS_ARTICULOSDataTable(ds.Tables("TIPOS_ARTICULOS")))
            End If
            If (Not (ds.Tables("DEMORAS")) Is Nothing) Then
                MyBase.Tables.Add(New DEMORASDataTable(ds.Tables("DEMORAS")))
            End If
            If (Not (ds.Tables("SUCESOS")) Is Nothing) Then
                MyBase.Tables.Add(New SUCESOSDataTable(ds.Tables("SUCESOS")))
            End If
            If (Not (ds.Tables("MODELOS")) Is Nothing) Then
                MyBase.Tables.Add(New MODELOSDataTable(ds.Tables("MODELOS")))
            End If
            If (Not (ds.Tables("TIPOSMOV")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOSMOVDataTable(ds.Tables("TIPOSMOV")))
            End If
            If (Not (ds.Tables("CONCEPTOSMOV")) Is Nothing) Then
                MyBase.Tables.Add(New CONCEPTOSMOVDataTable(ds.Tables("CONCEPTOSMOV")))
            End If
            If (Not (ds.Tables("TERMINO_CARGA")) Is Nothing) Then
                MyBase.Tables.Add(New TERMINO_CARGADataTable(ds.Tables("TERMINO_CARGA")))
            End If
            If (Not (ds.Tables("AREAS_ALM")) Is Nothing) Then
                MyBase.Tables.Add(New AREAS_ALMDataTable(ds.Tables("AREAS_ALM")))
            End If
            If (Not (ds.Tables("TIPOSOLICITUD_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOSOLICITUD_ACCESODataTable(ds.Tables("TIPOSOLICITUD_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOTRAMITE_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOTRAMITE_ACCESODataTable(ds.Tables("TIPOTRAMITE_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOPERSONAL_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOPERSONAL_ACCESODataTable(ds.Tables("TIPOPERSONAL_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOACCESO_PERSONAL")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOACCESO_PERSONALDataTable(ds.Tables("TIPOACCESO_PERSONAL")))
            End If
            If (Not (ds.Tables("TIPOEMPRESA_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOEMPRESA_ACCESODataTable(ds.Tables("TIPOEMPRESA_ACCESO")))
            End If
            If (Not (ds.Tables("AREA_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New AREA_ACCESODataTable(ds.Tables("AREA_ACCESO")))
            End If
            If (Not (ds.Tables("TIPOSOLICITUD_TRAMITE")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOSOLICITUD_TRAMITEDataTable(ds.Tables("TIPOSOLICITUD_TRAMITE")))
            End If
            If (Not (ds.Tables("TIPOARCHIVO_ACCESO")) Is Nothing) Then
                MyBase.Tables.Add(New TIPOARCHIVO_ACCESODataTable(ds.Tables("TIPOARCHIVO_ACCESO")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
