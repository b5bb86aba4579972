Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableINCIDENCIAS = CType(MyBase.Tables("INCIDENCIAS"),INCIDENCIASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCIDENCIAS) Is Nothing) Then
                Me.tableINCIDENCIAS.InitVars
            End If
        End If
        Me.tableEDO_SALDO = CType(MyBase.Tables("EDO_SALDO"),EDO_SALDODataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDO_SALDO) Is Nothing) Then
                Me.tableEDO_SALDO.InitVars
            End If
        End If
        Me.tableEDO_MERCANCIA = CType(MyBase.Tables("EDO_MERCANCIA"),EDO_MERCANCIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDO_MERCANCIA) Is Nothing) Then
                Me.tableEDO_MERCANCIA.InitVars
            End If
        End If
        Me.tableREG_EMPRESA = CType(MyBase.Tables("REG_EMPRESA"),REG_EMPRESADataTable)
        If (initTable = true) Then
            If (Not (Me.tableREG_EMPRESA) Is Nothing) Then
                Me.tableREG_EMPRESA.InitVars
            End If
        End If
        Me.tableREG_USUARIO = CType(MyBase.Tables("REG_USUARIO"),REG_USUARIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableREG_USUARIO) Is Nothing) Then
                Me.tableREG_USUARIO.InitVars
            End If
        End If
        Me.tableMANIOBRISTASEXPO = CType(MyBase.Tables("MANIOBRISTASEXPO"),MANIOBRISTASEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableMANIOBRISTASEXPO) Is Nothing) Then
                Me.tableMANIOBRISTASEXPO.InitVars
            End If
        End If
        Me.tableMANIOBRISTASIMPO = CType(MyBase.Tables("MANIOBRISTASIMPO"),MANIOBRISTASIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableMANIOBRISTASIMPO) Is Nothing) Then
                Me.tableMANIOBRISTASIMPO.InitVars
            End If
        End If
        Me.tableNAVIERAEXPO = CType(MyBase.Tables("NAVIERAEXPO"),NAVIERAEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAVIERAEXPO) Is Nothing) Then
                Me.tableNAVIERAEXPO.InitVars
            End If
        End If
        Me.tableNAVIERAIMPO = CType(MyBase.Tables("NAVIERAIMPO"),NAVIERAIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAVIERAIMPO) Is Nothing) Then
                Me.tableNAVIERAIMPO.InitVars
            End If
        End If
        Me.tableVEHICULOSEXPO = CType(MyBase.Tables("VEHICULOSEXPO"),VEHICULOSEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableVEHICULOSEXPO) Is Nothing) Then
                Me.tableVEHICULOSEXPO.InitVars
            End If
        End If
        Me.tableVEHICULOSIMPO = CType(MyBase.Tables("VEHICULOSIMPO"),VEHICULOSIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableVEHICULOSIMPO) Is Nothing) Then
                Me.tableVEHICULOSIMPO.InitVars
            End If
        End If
        Me.tableCARGASUEXPO = CType(MyBase.Tables("CARGASUEXPO"),CARGASUEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUEXPO) Is Nothing) Then
                Me.tableCARGASUEXPO.InitVars
            End If
        End If
        Me.tableCARGASUIMPO = CType(MyBase.Tables("CARGASUIMPO"),CARGASUIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUIMPO) Is Nothing) Then
                Me.tableCARGASUIMPO.InitVars
            End If
        End If
        Me.tableCONTENEDORESEXPO = CType(MyBase.Tables("CONTENEDORESEXPO"),CONTENEDORESEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESEXPO) Is Nothing) Then
                Me.tableCONTENEDORESEXPO.InitVars
            End If
        End If
        Me.tableCONTENEDORESIMPO = CType(MyBase.Tables("CONTENEDORESIMPO"),CONTENEDORESIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESIMPO) Is Nothing) Then
                Me.tableCONTENEDORESIMPO.InitVars
            End If
        End If
        Me.tableEQUIPOSEXPO = CType(MyBase.Tables("EQUIPOSEXPO"),EQUIPOSEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableEQUIPOSEXPO) Is Nothing) Then
                Me.tableEQUIPOSEXPO.InitVars
            End If
        End If
        Me.tableEQUIPOSIMPO = CType(MyBase.Tables("EQUIPOSIMPO"),EQUIPOSIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableEQUIPOSIMPO) Is Nothing) Then
                Me.tableEQUIPOSIMPO.InitVars
            End If
        End If
        Me.tableAGADUANALEXPO = CType(MyBase.Tables("AGADUANALEXPO"),AGADUANALEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGADUANALEXPO) Is Nothing) Then
                Me.tableAGADUANALEXPO.InitVars
            End If
        End If
        Me.tableAGADUANALIMPO = CType(MyBase.Tables("AGADUANALIMPO"),AGADUANALIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGADUANALIMPO) Is Nothing) Then
                Me.tableAGADUANALIMPO.InitVars
            End If
        End If
        Me.tableCONTENEDORESIMPOIMO = CType(MyBase.Tables("CONTENEDORESIMPOIMO"),CONTENEDORESIMPOIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESIMPOIMO) Is Nothing) Then
                Me.tableCONTENEDORESIMPOIMO.InitVars
            End If
        End If
        Me.tableCONTENEDORESEXPOIMO = CType(MyBase.Tables("CONTENEDORESEXPOIMO"),CONTENEDORESEXPOIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESEXPOIMO) Is Nothing) Then
                Me.tableCONTENEDORESEXPOIMO.InitVars
            End If
        End If
        Me.tableCARGASUEXPOIMO = CType(MyBase.Tables("CARGASUEXPOIMO"),CARGASUEXPOIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUEXPOIMO) Is Nothing) Then
                Me.tableCARGASUEXPOIMO.InitVars
            End If
        End If
        Me.tableCARGASUIMPOIMO = CType(MyBase.Tables("CARGASUIMPOIMO"),CARGASUIMPOIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUIMPOIMO) Is Nothing) Then
                Me.tableCARGASUIMPOIMO.InitVars
            End If
        End If
        Me.tableMCIA_CLIENTE = CType(MyBase.Tables("MCIA_CLIENTE"),MCIA_CLIENTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMCIA_CLIENTE) Is Nothing) Then
                Me.tableMCIA_CLIENTE.InitVars
            End If
        End If
        Me.tableMCIA_CLIENTE_SEL = CType(MyBase.Tables("MCIA_CLIENTE_SEL"),MCIA_CLIENTE_SELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMCIA_CLIENTE_SEL) Is Nothing) Then
                Me.tableMCIA_CLIENTE_SEL.InitVars
            End If
        End If
        Me.tablePLANEACION = CType(MyBase.Tables("PLANEACION"),PLANEACIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLANEACION) Is Nothing) Then
                Me.tablePLANEACION.InitVars
            End If
        End If
        Me.tableACTAPLANEACION = CType(MyBase.Tables("ACTAPLANEACION"),ACTAPLANEACIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACTAPLANEACION) Is Nothing) Then
                Me.tableACTAPLANEACION.InitVars
            End If
        End If
        Me.tableACTAPLANEACION_CARGA = CType(MyBase.Tables("ACTAPLANEACION_CARGA"),ACTAPLANEACION_CARGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableACTAPLANEACION_CARGA) Is Nothing) Then
                Me.tableACTAPLANEACION_CARGA.InitVars
            End If
        End If
        Me.tableRECINTOSIMPO = CType(MyBase.Tables("RECINTOSIMPO"),RECINTOSIMPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECINTOSIMPO) Is Nothing) Then
                Me.tableRECINTOSIMPO.InitVars
            End If
        End If
        Me.tableRECINTOSEXPO = CType(MyBase.Tables("RECINTOSEXPO"),RECINTOSEXPODataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECINTOSEXPO) Is Nothing) Then
                Me.tableRECINTOSEXPO.InitVars
            End If
        End If
        Me.tableARCHIVOS = CType(MyBase.Tables("ARCHIVOS"),ARCHIVOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARCHIVOS) Is Nothing) Then
                Me.tableARCHIVOS.InitVars
            End If
        End If
        Me.tableADUANAMULTIPLE_IMPRESION = CType(MyBase.Tables("ADUANAMULTIPLE_IMPRESION"),ADUANAMULTIPLE_IMPRESIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableADUANAMULTIPLE_IMPRESION) Is Nothing) Then
                Me.tableADUANAMULTIPLE_IMPRESION.InitVars
            End If
        End If
        Me.tableSOLUSUARIOS = CType(MyBase.Tables("SOLUSUARIOS"),SOLUSUARIOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSOLUSUARIOS) Is Nothing) Then
                Me.tableSOLUSUARIOS.InitVars
            End If
        End If
        Me.tableCONTENEDORESCENT = CType(MyBase.Tables("CONTENEDORESCENT"),CONTENEDORESCENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESCENT) Is Nothing) Then
                Me.tableCONTENEDORESCENT.InitVars
            End If
        End If
        Me.tableCONTENEDORESCSAL = CType(MyBase.Tables("CONTENEDORESCSAL"),CONTENEDORESCSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESCSAL) Is Nothing) Then
                Me.tableCONTENEDORESCSAL.InitVars
            End If
        End If
        Me.tableCONTENEDORESCSALIMO = CType(MyBase.Tables("CONTENEDORESCSALIMO"),CONTENEDORESCSALIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESCSALIMO) Is Nothing) Then
                Me.tableCONTENEDORESCSALIMO.InitVars
            End If
        End If
        Me.tableCONTENEDORESCENTIMO = CType(MyBase.Tables("CONTENEDORESCENTIMO"),CONTENEDORESCENTIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTENEDORESCENTIMO) Is Nothing) Then
                Me.tableCONTENEDORESCENTIMO.InitVars
            End If
        End If
        Me.tableCARGASUCENTIMO = CType(MyBase.Tables("CARGASUCENTIMO"),CARGASUCENTIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUCENTIMO) Is Nothing) Then
                Me.tableCARGASUCENTIMO.InitVars
            End If
        End If
        Me.tableCARGASUCENT = CType(MyBase.Tables("CARGASUCENT"),CARGASUCENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUCENT) Is Nothing) Then
                Me.tableCARGASUCENT.InitVars
            End If
        End If
        Me.tableCARGASUCSAL = CType(MyBase.Tables("CARGASUCSAL"),CARGASUCSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUCSAL) Is Nothing) Then
                Me.tableCARGASUCSAL.InitVars
            End If
        End If
        Me.tableCARGASUCSALIMO = CType(MyBase.Tables("CARGASUCSALIMO"),CARGASUCSALIMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARGASUCSALIMO) Is Nothing) Then
                Me.tableCARGASUCSALIMO.InitVars
            End If
        End If
        Me.tableMANIOBRISTASCENT = CType(MyBase.Tables("MANIOBRISTASCENT"),MANIOBRISTASCENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMANIOBRISTASCENT) Is Nothing) Then
                Me.tableMANIOBRISTASCENT.InitVars
            End If
        End If
        Me.tableMANIOBRISTASCSAL = CType(MyBase.Tables("MANIOBRISTASCSAL"),MANIOBRISTASCSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMANIOBRISTASCSAL) Is Nothing) Then
                Me.tableMANIOBRISTASCSAL.InitVars
            End If
        End If
        Me.tableEQUIPOSCENT = CType(MyBase.Tables("EQUIPOSCENT"),EQUIPOSCENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEQUIPOSCENT) Is Nothing) Then
                Me.tableEQUIPOSCENT.InitVars
            End If
        End If
        Me.tableEQUIPOSCSAL = CType(MyBase.Tables("EQUIPOSCSAL"),EQUIPOSCSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEQUIPOSCSAL) Is Nothing) Then
                Me.tableEQUIPOSCSAL.InitVars
            End If
        End If
        Me.tableAGADUANALCENT = CType(MyBase.Tables("AGADUANALCENT"),AGADUANALCENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGADUANALCENT) Is Nothing) Then
                Me.tableAGADUANALCENT.InitVars
            End If
        End If
        Me.tableAGADUANALCSAL = CType(MyBase.Tables("AGADUANALCSAL"),AGADUANALCSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGADUANALCSAL) Is Nothing) Then
                Me.tableAGADUANALCSAL.InitVars
            End If
        End If
        Me.tableVEHICULOSCENT = CType(MyBase.Tables("VEHICULOSCENT"),VEHICULOSCENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVEHICULOSCENT) Is Nothing) Then
                Me.tableVEHICULOSCENT.InitVars
            End If
        End If
        Me.tableVEHICULOSCSAL = CType(MyBase.Tables("VEHICULOSCSAL"),VEHICULOSCSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVEHICULOSCSAL) Is Nothing) Then
                Me.tableVEHICULOSCSAL.InitVars
            End If
        End If
        Me.tableRECINTOSCENT = CType(MyBase.Tables("RECINTOSCENT"),RECINTOSCENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECINTOSCENT) Is Nothing) Then
                Me.tableRECINTOSCENT.InitVars
            End If
        End If
        Me.tableRECINTOSCSAL = CType(MyBase.Tables("RECINTOSCSAL"),RECINTOSCSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECINTOSCSAL) Is Nothing) Then
                Me.tableRECINTOSCSAL.InitVars
            End If
        End If
        Me.tableMAN_SELECT = CType(MyBase.Tables("MAN_SELECT"),MAN_SELECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAN_SELECT) Is Nothing) Then
                Me.tableMAN_SELECT.InitVars
            End If
        End If
        Me.tableNAVIERACENT = CType(MyBase.Tables("NAVIERACENT"),NAVIERACENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAVIERACENT) Is Nothing) Then
                Me.tableNAVIERACENT.InitVars
            End If
        End If
        Me.tableNAVIERACSAL = CType(MyBase.Tables("NAVIERACSAL"),NAVIERACSALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNAVIERACSAL) Is Nothing) Then
                Me.tableNAVIERACSAL.InitVars
            End If
        End If
        Me.relationFK_EDO_SALDO_EDO_MERCANCIA = Me.Relations("FK_EDO_SALDO_EDO_MERCANCIA")
        Me.relationFK_REG_EMPRESA_REG_USUARIO = Me.Relations("FK_REG_EMPRESA_REG_USUARIO")
        Me.relationFK_ACTAPLANEACION_ACTAPLANEACION_CARGA = Me.Relations("FK_ACTAPLANEACION_ACTAPLANEACION_CARGA")
        Me.relationCARGASU_CARGASUIMO = Me.Relations("CARGASU_CARGASUIMO")
        Me.relationCONTENEDORES_CONTENEDORESIMO = Me.Relations("CONTENEDORES_CONTENEDORESIMO")
        Me.relationCONTENEDORESIMPO_CONTENEDORESIMPOIMO = Me.Relations("CONTENEDORESIMPO_CONTENEDORESIMPOIMO")
        Me.relationCARGASUIMPO_CARGASUIMPOIMO = Me.Relations("CARGASUIMPO_CARGASUIMPOIMO")
        Me.relationCONTENEDORESCENT_CONTENEDORESCENTIMO = Me.Relations("CONTENEDORESCENT_CONTENEDORESCENTIMO")
        Me.relationCONTENEDORESCSAL_CONTENEDORESCSALIMO = Me.Relations("CONTENEDORESCSAL_CONTENEDORESCSALIMO")
        Me.relationCARGASUCENT_CARGASUCENTIMO = Me.Relations("CARGASUCENT_CARGASUCENTIMO")
        Me.relationCARGASUCSAL_CARGASUCSALIMO = Me.Relations("CARGASUCSAL_CARGASUCSALIMO")
    End Sub
    
End Class
