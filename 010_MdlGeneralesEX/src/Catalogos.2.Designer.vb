Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePUERTOS = CType(MyBase.Tables("PUERTOS"),PUERTOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tablePUERTOS) Is Nothing) Then
                Me.tablePUERTOS.InitVars
            End If
        End If
        Me.tableAGENTE_ADUANAL = CType(MyBase.Tables("AGENTE_ADUANAL"),AGENTE_ADUANALDataTable )
        If (initTable = true) Then
            If (Not (Me.tableAGENTE_ADUANAL) Is Nothing) Then
                Me.tableAGENTE_ADUANAL.InitVars
            End If
        End If
        Me.tablePUERTO_SAM3 = CType(MyBase.Tables("PUERTO_SAM3"),PUERTO_SAM3DataTable )
        If (initTable = true) Then
            If (Not (Me.tablePUERTO_SAM3) Is Nothing) Then
                Me.tablePUERTO_SAM3.InitVars
            End If
        End If
        Me.tableBUQUES = CType(MyBase.Tables("BUQUES"),BUQUESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableBUQUES) Is Nothing) Then
                Me.tableBUQUES.InitVars
            End If
        End If
        Me.tableEMBALAJES = CType(MyBase.Tables("EMBALAJES"),EMBALAJESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMBALAJES) Is Nothing) Then
                Me.tableEMBALAJES.InitVars
            End If
        End If
        Me.tableROLESEMPRESA = CType(MyBase.Tables("ROLESEMPRESA"),ROLESEMPRESADataTable )
        If (initTable = true) Then
            If (Not (Me.tableROLESEMPRESA) Is Nothing) Then
                Me.tableROLESEMPRESA.InitVars
            End If
        End If
        Me.tableTIPOS_CONTENEDOR = CType(MyBase.Tables("TIPOS_CONTENEDOR"),TIPOS_CONTENEDORDataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_CONTENEDOR) Is Nothing) Then
                Me.tableTIPOS_CONTENEDOR.InitVars
            End If
        End If
        Me.tablePRODUCTOS = CType(MyBase.Tables("PRODUCTOS"),PRODUCTOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tablePRODUCTOS) Is Nothing) Then
                Me.tablePRODUCTOS.InitVars
            End If
        End If
        Me.tableEMPRESAS = CType(MyBase.Tables("EMPRESAS"),EMPRESASDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMPRESAS) Is Nothing) Then
                Me.tableEMPRESAS.InitVars
            End If
        End If
        Me.tableTIPO_DOCUMENTOS = CType(MyBase.Tables("TIPO_DOCUMENTOS"),TIPO_DOCUMENTOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPO_DOCUMENTOS) Is Nothing) Then
                Me.tableTIPO_DOCUMENTOS.InitVars
            End If
        End If
        Me.tableESTADOSDOC = CType(MyBase.Tables("ESTADOSDOC"),ESTADOSDOCDataTable )
        If (initTable = true) Then
            If (Not (Me.tableESTADOSDOC) Is Nothing) Then
                Me.tableESTADOSDOC.InitVars
            End If
        End If
        Me.tableEMPRESA_ROL = CType(MyBase.Tables("EMPRESA_ROL"),EMPRESA_ROLDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMPRESA_ROL) Is Nothing) Then
                Me.tableEMPRESA_ROL.InitVars
            End If
        End If
        Me.tableTIPOS_CARGA = CType(MyBase.Tables("TIPOS_CARGA"),TIPOS_CARGADataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_CARGA) Is Nothing) Then
                Me.tableTIPOS_CARGA.InitVars
            End If
        End If
        Me.tableTRANSPORTES = CType(MyBase.Tables("TRANSPORTES"),TRANSPORTESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableTRANSPORTES) Is Nothing) Then
                Me.tableTRANSPORTES.InitVars
            End If
        End If
        Me.tableEMP_TRANSPORTES = CType(MyBase.Tables("EMP_TRANSPORTES"),EMP_TRANSPORTESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMP_TRANSPORTES) Is Nothing) Then
                Me.tableEMP_TRANSPORTES.InitVars
            End If
        End If
        Me.tableEMP_RECINTOS = CType(MyBase.Tables("EMP_RECINTOS"),EMP_RECINTOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMP_RECINTOS) Is Nothing) Then
                Me.tableEMP_RECINTOS.InitVars
            End If
        End If
        Me.tableREGIMENES = CType(MyBase.Tables("REGIMENES"),REGIMENESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableREGIMENES) Is Nothing) Then
                Me.tableREGIMENES.InitVars
            End If
        End If
        Me.tableAREAS = CType(MyBase.Tables("AREAS"),AREASDataTable )
        If (initTable = true) Then
            If (Not (Me.tableAREAS) Is Nothing) Then
                Me.tableAREAS.InitVars
            End If
        End If
        Me.tableBUQUESATRACADOS = CType(MyBase.Tables("BUQUESATRACADOS"),BUQUESATRACADOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableBUQUESATRACADOS) Is Nothing) Then
                Me.tableBUQUESATRACADOS.InitVars
            End If
        End If
        Me.tableBUQUESFONDEADOS = CType(MyBase.Tables("BUQUESFONDEADOS"),BUQUESFONDEADOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableBUQUESFONDEADOS) Is Nothing) Then
                Me.tableBUQUESFONDEADOS.InitVars
            End If
        End If
        Me.tableBUQUESHISTORICO = CType(MyBase.Tables("BUQUESHISTORICO"),BUQUESHISTORICODataTable )
        If (initTable = true) Then
            If (Not (Me.tableBUQUESHISTORICO) Is Nothing) Then
                Me.tableBUQUESHISTORICO.InitVars
            End If
        End If
        Me.tableBUQUESOPERACION = CType(MyBase.Tables("BUQUESOPERACION"),BUQUESOPERACIONDataTable )
        If (initTable = true) Then
            If (Not (Me.tableBUQUESOPERACION) Is Nothing) Then
                Me.tableBUQUESOPERACION.InitVars
            End If
        End If
        Me.tableBUQUESPROGRAMADOS = CType(MyBase.Tables("BUQUESPROGRAMADOS"),BUQUESPROGRAMADOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableBUQUESPROGRAMADOS) Is Nothing) Then
                Me.tableBUQUESPROGRAMADOS.InitVars
            End If
        End If
        Me.tableCONDUCTORES = CType(MyBase.Tables("CONDUCTORES"),CONDUCTORESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableCONDUCTORES) Is Nothing) Then
                Me.tableCONDUCTORES.InitVars
            End If
        End If
        Me.tableMUELLESDISPONIBLES = CType(MyBase.Tables("MUELLESDISPONIBLES"),MUELLESDISPONIBLESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableMUELLESDISPONIBLES) Is Nothing) Then
                Me.tableMUELLESDISPONIBLES.InitVars
            End If
        End If
        Me.tableEQUIPOS = CType(MyBase.Tables("EQUIPOS"),EQUIPOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEQUIPOS) Is Nothing) Then
                Me.tableEQUIPOS.InitVars
            End If
        End If
        Me.tableMANIOBRISTAS = CType(MyBase.Tables("MANIOBRISTAS"),MANIOBRISTASDataTable )
        If (initTable = true) Then
            If (Not (Me.tableMANIOBRISTAS) Is Nothing) Then
                Me.tableMANIOBRISTAS.InitVars
            End If
        End If
        Me.tableMARCAS = CType(MyBase.Tables("MARCAS"),MARCASDataTable )
        If (initTable = true) Then
            If (Not (Me.tableMARCAS) Is Nothing) Then
                Me.tableMARCAS.InitVars
            End If
        End If
        Me.tableMUELLES = CType(MyBase.Tables("MUELLES"),MUELLESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableMUELLES) Is Nothing) Then
                Me.tableMUELLES.InitVars
            End If
        End If
        Me.tableNAVIERAS = CType(MyBase.Tables("NAVIERAS"),NAVIERASDataTable )
        If (initTable = true) Then
            If (Not (Me.tableNAVIERAS) Is Nothing) Then
                Me.tableNAVIERAS.InitVars
            End If
        End If
        Me.tableRECINTOS = CType(MyBase.Tables("RECINTOS"),RECINTOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableRECINTOS) Is Nothing) Then
                Me.tableRECINTOS.InitVars
            End If
        End If
        Me.tablePILOTOS = CType(MyBase.Tables("PILOTOS"),PILOTOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tablePILOTOS) Is Nothing) Then
                Me.tablePILOTOS.InitVars
            End If
        End If
        Me.tableREMOLCADORES = CType(MyBase.Tables("REMOLCADORES"),REMOLCADORESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableREMOLCADORES) Is Nothing) Then
                Me.tableREMOLCADORES.InitVars
            End If
        End If
        Me.tableROLESUSUARIO = CType(MyBase.Tables("ROLESUSUARIO"),ROLESUSUARIODataTable )
        If (initTable = true) Then
            If (Not (Me.tableROLESUSUARIO) Is Nothing) Then
                Me.tableROLESUSUARIO.InitVars
            End If
        End If
        Me.tableEMP_PILOTOS = CType(MyBase.Tables("EMP_PILOTOS"),EMP_PILOTOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMP_PILOTOS) Is Nothing) Then
                Me.tableEMP_PILOTOS.InitVars
            End If
        End If
        Me.tableEMP_REMOLCADORES = CType(MyBase.Tables("EMP_REMOLCADORES"),EMP_REMOLCADORESDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMP_REMOLCADORES) Is Nothing) Then
                Me.tableEMP_REMOLCADORES.InitVars
            End If
        End If
        Me.tableBUQUESPROGRAMADOSPORID = CType(MyBase.Tables("BUQUESPROGRAMADOSPORID"),BUQUESPROGRAMADOSPORIDDataTable )
        If (initTable = true) Then
            If (Not (Me.tableBUQUESPROGRAMADOSPORID) Is Nothing) Then
                Me.tableBUQUESPROGRAMADOSPORID.InitVars
            End If
        End If
        Me.tableEMP_MANIOBRISTAS = CType(MyBase.Tables("EMP_MANIOBRISTAS"),EMP_MANIOBRISTASDataTable )
        If (initTable = true) Then
            If (Not (Me.tableEMP_MANIOBRISTAS) Is Nothing) Then
                Me.tableEMP_MANIOBRISTAS.InitVars
            End If
        End If
        Me.tablePAISES = CType(MyBase.Tables("PAISES"),PAISESDataTable )
        If (initTable = true) Then
            If (Not (Me.tablePAISES) Is Nothing) Then
                Me.tablePAISES.InitVars
            End If
        End If
        Me.tableCONFIGURACION_SAMM3 = CType(MyBase.Tables("CONFIGURACION_SAMM3"),CONFIGURACION_SAMM3DataTable )
        If (initTable = true) Then
            If (Not (Me.tableCONFIGURACION_SAMM3) Is Nothing) Then
                Me.tableCONFIGURACION_SAMM3.InitVars
            End If
        End If
        Me.tableIMO = CType(MyBase.Tables("IMO"),IMODataTable )
        If (initTable = true) Then
            If (Not (Me.tableIMO) Is Nothing) Then
                Me.tableIMO.InitVars
            End If
        End If
        Me.tableIMODIVISION = CType(MyBase.Tables("IMODIVISION"),IMODIVISIONDataTable )
        If (initTable = true) Then
            If (Not (Me.tableIMODIVISION) Is Nothing) Then
                Me.tableIMODIVISION.InitVars
            End If
        End If
        Me.tableTIPOS_ARTICULOS = CType(MyBase.Tables("TIPOS_ARTICULOS"),TIPOS_ARTICULOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOS_ARTICULOS) Is Nothing) Then
                Me.tableTIPOS_ARTICULOS.InitVars
            End If
        End If
        Me.tableDEMORAS = CType(MyBase.Tables("DEMORAS"),DEMORASDataTable )
        If (initTable = true) Then
            If (Not (Me.tableDEMORAS) Is Nothing) Then
                Me.tableDEMORAS.InitVars
            End If
        End If
        Me.tableSUCESOS = CType(MyBase.Tables("SUCESOS"),SUCESOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableSUCESOS) Is Nothing) Then
                Me.tableSUCESOS.InitVars
            End If
        End If
        Me.tableMODELOS = CType(MyBase.Tables("MODELOS"),MODELOSDataTable )
        If (initTable = true) Then
            If (Not (Me.tableMODELOS) Is Nothing) Then
                Me.tableMODELOS.InitVars
            End If
        End If
        Me.tableTIPOSMOV = CType(MyBase.Tables("TIPOSMOV"),TIPOSMOVDataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOSMOV) Is Nothing) Then
                Me.tableTIPOSMOV.InitVars
            End If
        End If
        Me.tableCONCEPTOSMOV = CType(MyBase.Tables("CONCEPTOSMOV"),CONCEPTOSMOVDataTable )
        If (initTable = true) Then
            If (Not (Me.tableCONCEPTOSMOV) Is Nothing) Then
                Me.tableCONCEPTOSMOV.InitVars
            End If
        End If
        Me.tableTERMINO_CARGA = CType(MyBase.Tables("TERMINO_CARGA"),TERMINO_CARGADataTable )
        If (initTable = true) Then
            If (Not (Me.tableTERMINO_CARGA) Is Nothing) Then
                Me.tableTERMINO_CARGA.InitVars
            End If
        End If
        Me.tableAREAS_ALM = CType(MyBase.Tables("AREAS_ALM"),AREAS_ALMDataTable )
        If (initTable = true) Then
            If (Not (Me.tableAREAS_ALM) Is Nothing) Then
                Me.tableAREAS_ALM.InitVars
            End If
        End If
        Me.tableTIPOSOLICITUD_ACCESO = CType(MyBase.Tables("TIPOSOLICITUD_ACCESO"),TIPOSOLICITUD_ACCESODataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOSOLICITUD_ACCESO) Is Nothing) Then
                Me.tableTIPOSOLICITUD_ACCESO.InitVars
            End If
        End If
        Me.tableTIPOTRAMITE_ACCESO = CType(MyBase.Tables("TIPOTRAMITE_ACCESO"),TIPOTRAMITE_ACCESODataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOTRAMITE_ACCESO) Is Nothing) Then
                Me.tableTIPOTRAMITE_ACCESO.InitVars
            End If
        End If
        Me.tableTIPOPERSONAL_ACCESO = CType(MyBase.Tables("TIPOPERSONAL_ACCESO"),TIPOPERSONAL_ACCESODataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOPERSONAL_ACCESO) Is Nothing) Then
                Me.tableTIPOPERSONAL_ACCESO.InitVars
            End If
        End If
        Me.tableTIPOACCESO_PERSONAL = CType(MyBase.Tables("TIPOACCESO_PERSONAL"),TIPOACCESO_PERSONALDataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOACCESO_PERSONAL) Is Nothing) Then
                Me.tableTIPOACCESO_PERSONAL.InitVars
            End If
        End If
        Me.tableTIPOEMPRESA_ACCESO = CType(MyBase.Tables("TIPOEMPRESA_ACCESO"),TIPOEMPRESA_ACCESODataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOEMPRESA_ACCESO) Is Nothing) Then
                Me.tableTIPOEMPRESA_ACCESO.InitVars
            End If
        End If
        Me.tableAREA_ACCESO = CType(MyBase.Tables("AREA_ACCESO"),AREA_ACCESODataTable )
        If (initTable = true) Then
            If (Not (Me.tableAREA_ACCESO) Is Nothing) Then
                Me.tableAREA_ACCESO.InitVars
            End If
        End If
        Me.tableTIPOSOLICITUD_TRAMITE = CType(MyBase.Tables("TIPOSOLICITUD_TRAMITE"),TIPOSOLICITUD_TRAMITEDataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOSOLICITUD_TRAMITE) Is Nothing) Then
                Me.tableTIPOSOLICITUD_TRAMITE.InitVars
            End If
        End If
        Me.tableTIPOARCHIVO_ACCESO = CType(MyBase.Tables("TIPOARCHIVO_ACCESO"),TIPOARCHIVO_ACCESODataTable )
        If (initTable = true) Then
            If (Not (Me.tableTIPOARCHIVO_ACCESO) Is Nothing) Then
                Me.tableTIPOARCHIVO_ACCESO.InitVars
            End If
        End If
        Me.relationIMO_A_IMODIVISION = Me.Relations("IMO_A_IMODIVISION")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "Catalogos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Catalogos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePUERTOS = New PUERTOSDataTable()
        MyBase.Tables.Add(Me.tablePUERTOS)
        Me.tableAGENTE_ADUANAL = New AGENTE_ADUANALDataTable()
        MyBase.Tables.Add(Me.tableAGENTE_ADUANAL)
        Me.tablePUERTO_SAM3 = New PUERTO_SAM3DataTable()
        MyBase.Tables.Add(Me.tablePUERTO_SAM3)
        Me.tableBUQUES = New BUQUESDataTable()
        MyBase.Tables.Add(Me.tableBUQUES)
        Me.tableEMBALAJES = New EMBALAJESDataTable()
        MyBase.Tables.Add(Me.tableEMBALAJES)
        Me.tableROLESEMPRESA = New ROLESEMPRESADataTable()
        MyBase.Tables.Add(Me.tableROLESEMPRESA)
        Me.tableTIPOS_CONTENEDOR = New TIPOS_CONTENEDORDataTable()
        MyBase.Tables.Add(Me.tableTIPOS_CONTENEDOR)
        Me.tablePRODUCTOS = New PRODUCTOSDataTable()
        MyBase.Tables.Add(Me.tablePRODUCTOS)
        Me.tableEMPRESAS = New EMPRESASDataTable()
        MyBase.Tables.Add(Me.tableEMPRESAS)
        Me.tableTIPO_DOCUMENTOS = New TIPO_DOCUMENTOSDataTable()
        MyBase.Tables.Add(Me.tableTIPO_DOCUMENTOS)
        Me.tableESTADOSDOC = New ESTADOSDOCDataTable()
        MyBase.Tables.Add(Me.tableESTADOSDOC)
        Me.tableEMPRESA_ROL = New EMPRESA_ROLDataTable()
        MyBase.Tables.Add(Me.tableEMPRESA_ROL)
        Me.tableTIPOS_CARGA = New TIPOS_CARGADataTable()
        MyBase.Tables.Add(Me.tableTIPOS_CARGA)
        Me.tableTRANSPORTES = New TRANSPORTESDataTable()
        MyBase.Tables.Add(Me.tableTRANSPORTES)
        Me.tableEMP_TRANSPORTES = New EMP_TRANSPORTESDataTable()
        MyBase.Tables.Add(Me.tableEMP_TRANSPORTES)
        Me.tableEMP_RECINTOS = New EMP_RECINTOSDataTable()
        MyBase.Tables.Add(Me.tableEMP_RECINTOS)
        Me.tableREGIMENES = New REGIMENESDataTable()
        MyBase.Tables.Add(Me.tableREGIMENES)
        Me.tableAREAS = New AREASDataTable()
        MyBase.Tables.Add(Me.tableAREAS)
        Me.tableBUQUESATRACADOS = New BUQUESATRACADOSDataTable()
        MyBase.Tables.Add(Me.tableBUQUESATRACADOS)
        Me.tableBUQUESFONDEADOS = New BUQUESFONDEADOSDataTable()
        MyBase.Tables.Add(Me.tableBUQUESFONDEADOS)
        Me.tableBUQUESHISTORICO = New BUQUESHISTORICODataTable()
        MyBase.Tables.Add(Me.tableBUQUESHISTORICO)
        Me.tableBUQUESOPERACION = New BUQUESOPERACIONDataTable()
        MyBase.Tables.Add(Me.tableBUQUESOPERACION)
        Me.tableBUQUESPROGRAMADOS = New BUQUESPROGRAMADOSDataTable()
        MyBase.Tables.Add(Me.tableBUQUESPROGRAMADOS)
        Me.tableCONDUCTORES = New CONDUCTORESDataTable()
        MyBase.Tables.Add(Me.tableCONDUCTORES)
        Me.tableMUELLESDISPONIBLES = New MUELLESDISPONIBLESDataTable()
        MyBase.Tables.Add(Me.tableMUELLESDISPONIBLES)
        Me.tableEQUIPOS = New EQUIPOSDataTable()
        MyBase.Tables.Add(Me.tableEQUIPOS)
        Me.tableMANIOBRISTAS = New MANIOBRISTASDataTable()
        MyBase.Tables.Add(Me.tableMANIOBRISTAS)
        Me.tableMARCAS = New MARCASDataTable()
        MyBase.Tables.Add(Me.tableMARCAS)
        Me.tableMUELLES = New MUELLESDataTable()
        MyBase.Tables.Add(Me.tableMUELLES)
        Me.tableNAVIERAS = New NAVIERASDataTable()
        MyBase.Tables.Add(Me.tableNAVIERAS)
        Me.tableRECINTOS = New RECINTOSDataTable()
        MyBase.Tables.Add(Me.tableRECINTOS)
        Me.tablePILOTOS = New PILOTOSDataTable()
        MyBase.Tables.Add(Me.tablePILOTOS)
        Me.tableREMOLCADORES = New REMOLCADORESDataTable()
        MyBase.Tables.Add(Me.tableREMOLCADORES)
        Me.tableROLESUSUARIO = New ROLESUSUARIODataTable()
        MyBase.Tables.Add(Me.tableROLESUSUARIO)
        Me.tableEMP_PILOTOS = New EMP_PILOTOSDataTable()
        MyBase.Tables.Add(Me.tableEMP_PILOTOS)
        Me.tableEMP_REMOLCADORES = New EMP_REMOLCADORESDataTable()
        MyBase.Tables.Add(Me.tableEMP_REMOLCADORES)
        Me.tableBUQUESPROGRAMADOSPORID = New BUQUESPROGRAMADOSPORIDDataTable()
        MyBase.Tables.Add(Me.tableBUQUESPROGRAMADOSPORID)
        Me.tableEMP_MANIOBRISTAS = New EMP_MANIOBRISTASDataTable()
        MyBase.Tables.Add(Me.tableEMP_MANIOBRISTAS)
        Me.tablePAISES = New PAISESDataTable()
        MyBase.Tables.Add(Me.tablePAISES)
        Me.tableCONFIGURACION_SAMM3 = New CONFIGURACION_SAMM3DataTable()
        MyBase.Tables.Add(Me.tableCONFIGURACION_SAMM3)
        Me.tableIMO = New IMODataTable()
        MyBase.Tables.Add(Me.tableIMO)
        Me.tableIMODIVISION = New IMODIVISIONDataTable()
        MyBase.Tables.Add(Me.tableIMODIVISION)
        Me.tableTIPOS_ARTICULOS = New TIPOS_ARTICULOSDataTable()
        MyBase.Tables.Add(Me.tableTIPOS_ARTICULOS)
        Me.tableDEMORAS = New DEMORASDataTable()
        MyBase.Tables.Add(Me.tableDEMORAS)
        Me.tableSUCESOS = New SUCESOSDataTable()
        MyBase.Tables.Add(Me.tableSUCESOS)
        Me.tableMODELOS = New MODELOSDataTable()
        MyBase.Tables.Add(Me.tableMODELOS)
        Me.tableTIPOSMOV = New TIPOSMOVDataTable()
        MyBase.Tables.Add(Me.tableTIPOSMOV)
        Me.tableCONCEPTOSMOV = New CONCEPTOSMOVDataTable()
        MyBase.Tables.Add(Me.tableCONCEPTOSMOV)
        Me.tableTERMINO_CARGA = New TERMINO_CARGADataTable()
        MyBase.Tables.Add(Me.tableTERMINO_CARGA)
        Me.tableAREAS_ALM = New AREAS_ALMDataTable()
        MyBase.Tables.Add(Me.tableAREAS_ALM)
        Me.tableTIPOSOLICITUD_ACCESO = New TIPOSOLICITUD_ACCESODataTable()
        MyBase.Tables.Add(Me.tableTIPOSOLICITUD_ACCESO)
        Me.tableTIPOTRAMITE_ACCESO = New TIPOTRAMITE_ACCESODataTable()
        MyBase.Tables.Add(Me.tableTIPOTRAMITE_ACCESO)
        Me.tableTIPOPERSONAL_ACCESO = New TIPOPERSONAL_ACCESODataTable()
        MyBase.Tables.Add(Me.tableTIPOPERSONAL_ACCESO)
        Me.tableTIPOACCESO_PERSONAL = New TIPOACCESO_PERSONALDataTable()
        MyBase.Tables.Add(Me.tableTIPOACCESO_PERSONAL)
        Me.tableTIPOEMPRESA_ACCESO = New TIPOEMPRESA_ACCESODataTable()
        MyBase.Tables.Add(Me.tableTIPOEMPRESA_ACCESO)
        Me.tableAREA_ACCESO = New AREA_ACCESODataTable()
        MyBase.Tables.Add(Me.tableAREA_ACCESO)
        Me.tableTIPOSOLICITUD_TRAMITE = New TIPOSOLICITUD_TRAMITEDataTable()
        MyBase.Tables.Add(Me.tableTIPOSOLICITUD_TRAMITE)
        Me.tableTIPOARCHIVO_ACCESO = New TIPOARCHIVO_ACCESODataTable()
        MyBase.Tables.Add(Me.tableTIPOARCHIVO_ACCESO)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("IMO_A_IMODIVISION", New Global.System.Data.DataColumn() {Me.tableIMO.IMOColumn}, New Global.System.Data.DataColumn() {Me.tableIMODIVISION.NIDIMOColumn})
        Me.tableIMODIVISION.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationIMO_A_IMODIVISION = New Global.System.Data.DataRelation("IMO_A_IMODIVISION", New Global.System.Data.DataColumn() {Me.tableIMO.IMOColumn}, New Global.System.Data.DataColumn() {Me.tableIMODIVISION.NIDIMOColumn}, False)
        Me.Relations.Add(Me.relationIMO_A_IMODIVISION)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePUERTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAGENTE_ADUANAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePUERTO_SAM3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBUQUES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMBALAJES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeROLESEMPRESA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTIPOS_CONTENEDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePRODUCTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMPRESAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTIPO_DOCUMENTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeESTADOSDOC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMPRESA_ROL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTIPOS_CARGA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTRANSPORTES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMP_TRANSPORTES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMP_RECINTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeREGIMENES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAREAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBUQUESATRACADOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBUQUESFONDEADOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBUQUESHISTORICO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBUQUESOPERACION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBUQUESPROGRAMADOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONDUCTORES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMUELLESDISPONIBLES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEQUIPOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMANIOBRISTAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMARCAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMUELLES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNAVIERAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRECINTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePILOTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeREMOLCADORES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeROLESUSUARIO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMP_PILOTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMP_REMOLCADORES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeBUQUESPROGRAMADOSPORID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEMP_MANIOBRISTAS() As Boolean
        Return false
    End Function
    
End Class
