Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DS_Auxiliar"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableINCIDENCIAS = New INCIDENCIASDataTable
        MyBase.Tables.Add(Me.tableINCIDENCIAS)
        Me.tableEDO_SALDO = New EDO_SALDODataTable
        MyBase.Tables.Add(Me.tableEDO_SALDO)
        Me.tableEDO_MERCANCIA = New EDO_MERCANCIADataTable
        MyBase.Tables.Add(Me.tableEDO_MERCANCIA)
        Me.tableREG_EMPRESA = New REG_EMPRESADataTable
        MyBase.Tables.Add(Me.tableREG_EMPRESA)
        Me.tableREG_USUARIO = New REG_USUARIODataTable
        MyBase.Tables.Add(Me.tableREG_USUARIO)
        Me.tableMANIOBRISTASEXPO = New MANIOBRISTASEXPODataTable
        MyBase.Tables.Add(Me.tableMANIOBRISTASEXPO)
        Me.tableMANIOBRISTASIMPO = New MANIOBRISTASIMPODataTable
        MyBase.Tables.Add(Me.tableMANIOBRISTASIMPO)
        Me.tableNAVIERAEXPO = New NAVIERAEXPODataTable
        MyBase.Tables.Add(Me.tableNAVIERAEXPO)
        Me.tableNAVIERAIMPO = New NAVIERAIMPODataTable
        MyBase.Tables.Add(Me.tableNAVIERAIMPO)
        Me.tableVEHICULOSEXPO = New VEHICULOSEXPODataTable
        MyBase.Tables.Add(Me.tableVEHICULOSEXPO)
        Me.tableVEHICULOSIMPO = New VEHICULOSIMPODataTable
        MyBase.Tables.Add(Me.tableVEHICULOSIMPO)
        Me.tableCARGASUEXPO = New CARGASUEXPODataTable
        MyBase.Tables.Add(Me.tableCARGASUEXPO)
        Me.tableCARGASUIMPO = New CARGASUIMPODataTable
        MyBase.Tables.Add(Me.tableCARGASUIMPO)
        Me.tableCONTENEDORESEXPO = New CONTENEDORESEXPODataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESEXPO)
        Me.tableCONTENEDORESIMPO = New CONTENEDORESIMPODataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESIMPO)
        Me.tableEQUIPOSEXPO = New EQUIPOSEXPODataTable
        MyBase.Tables.Add(Me.tableEQUIPOSEXPO)
        Me.tableEQUIPOSIMPO = New EQUIPOSIMPODataTable
        MyBase.Tables.Add(Me.tableEQUIPOSIMPO)
        Me.tableAGADUANALEXPO = New AGADUANALEXPODataTable
        MyBase.Tables.Add(Me.tableAGADUANALEXPO)
        Me.tableAGADUANALIMPO = New AGADUANALIMPODataTable
        MyBase.Tables.Add(Me.tableAGADUANALIMPO)
        Me.tableCONTENEDORESIMPOIMO = New CONTENEDORESIMPOIMODataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESIMPOIMO)
        Me.tableCONTENEDORESEXPOIMO = New CONTENEDORESEXPOIMODataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESEXPOIMO)
        Me.tableCARGASUEXPOIMO = New CARGASUEXPOIMODataTable
        MyBase.Tables.Add(Me.tableCARGASUEXPOIMO)
        Me.tableCARGASUIMPOIMO = New CARGASUIMPOIMODataTable
        MyBase.Tables.Add(Me.tableCARGASUIMPOIMO)
        Me.tableMCIA_CLIENTE = New MCIA_CLIENTEDataTable
        MyBase.Tables.Add(Me.tableMCIA_CLIENTE)
        Me.tableMCIA_CLIENTE_SEL = New MCIA_CLIENTE_SELDataTable
        MyBase.Tables.Add(Me.tableMCIA_CLIENTE_SEL)
        Me.tablePLANEACION = New PLANEACIONDataTable
        MyBase.Tables.Add(Me.tablePLANEACION)
        Me.tableACTAPLANEACION = New ACTAPLANEACIONDataTable
        MyBase.Tables.Add(Me.tableACTAPLANEACION)
        Me.tableACTAPLANEACION_CARGA = New ACTAPLANEACION_CARGADataTable
        MyBase.Tables.Add(Me.tableACTAPLANEACION_CARGA)
        Me.tableRECINTOSIMPO = New RECINTOSIMPODataTable
        MyBase.Tables.Add(Me.tableRECINTOSIMPO)
        Me.tableRECINTOSEXPO = New RECINTOSEXPODataTable
        MyBase.Tables.Add(Me.tableRECINTOSEXPO)
        Me.tableARCHIVOS = New ARCHIVOSDataTable
        MyBase.Tables.Add(Me.tableARCHIVOS)
        Me.tableADUANAMULTIPLE_IMPRESION = New ADUANAMULTIPLE_IMPRESIONDataTable
        MyBase.Tables.Add(Me.tableADUANAMULTIPLE_IMPRESION)
        Me.tableSOLUSUARIOS = New SOLUSUARIOSDataTable
        MyBase.Tables.Add(Me.tableSOLUSUARIOS)
        Me.tableCONTENEDORESCENT = New CONTENEDORESCENTDataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESCENT)
        Me.tableCONTENEDORESCSAL = New CONTENEDORESCSALDataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESCSAL)
        Me.tableCONTENEDORESCSALIMO = New CONTENEDORESCSALIMODataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESCSALIMO)
        Me.tableCONTENEDORESCENTIMO = New CONTENEDORESCENTIMODataTable
        MyBase.Tables.Add(Me.tableCONTENEDORESCENTIMO)
        Me.tableCARGASUCENTIMO = New CARGASUCENTIMODataTable
        MyBase.Tables.Add(Me.tableCARGASUCENTIMO)
        Me.tableCARGASUCENT = New CARGASUCENTDataTable
        MyBase.Tables.Add(Me.tableCARGASUCENT)
        Me.tableCARGASUCSAL = New CARGASUCSALDataTable
        MyBase.Tables.Add(Me.tableCARGASUCSAL)
        Me.tableCARGASUCSALIMO = New CARGASUCSALIMODataTable
        MyBase.Tables.Add(Me.tableCARGASUCSALIMO)
        Me.tableMANIOBRISTASCENT = New MANIOBRISTASCENTDataTable
        MyBase.Tables.Add(Me.tableMANIOBRISTASCENT)
        Me.tableMANIOBRISTASCSAL = New MANIOBRISTASCSALDataTable
        MyBase.Tables.Add(Me.tableMANIOBRISTASCSAL)
        Me.tableEQUIPOSCENT = New EQUIPOSCENTDataTable
        MyBase.Tables.Add(Me.tableEQUIPOSCENT)
        Me.tableEQUIPOSCSAL = New EQUIPOSCSALDataTable
        MyBase.Tables.Add(Me.tableEQUIPOSCSAL)
        Me.tableAGADUANALCENT = New AGADUANALCENTDataTable
        MyBase.Tables.Add(Me.tableAGADUANALCENT)
        Me.tableAGADUANALCSAL = New AGADUANALCSALDataTable
        MyBase.Tables.Add(Me.tableAGADUANALCSAL)
        Me.tableVEHICULOSCENT = New VEHICULOSCENTDataTable
        MyBase.Tables.Add(Me.tableVEHICULOSCENT)
        Me.tableVEHICULOSCSAL = New VEHICULOSCSALDataTable
        MyBase.Tables.Add(Me.tableVEHICULOSCSAL)
        Me.tableRECINTOSCENT = New RECINTOSCENTDataTable
        MyBase.Tables.Add(Me.tableRECINTOSCENT)
        Me.tableRECINTOSCSAL = New RECINTOSCSALDataTable
        MyBase.Tables.Add(Me.tableRECINTOSCSAL)
        Me.tableMAN_SELECT = New MAN_SELECTDataTable
        MyBase.Tables.Add(Me.tableMAN_SELECT)
        Me.tableNAVIERACENT = New NAVIERACENTDataTable
        MyBase.Tables.Add(Me.tableNAVIERACENT)
        Me.tableNAVIERACSAL = New NAVIERACSALDataTable
        MyBase.Tables.Add(Me.tableNAVIERACSAL)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_EDO_SALDO_EDO_MERCANCIA", New Global.System.Data.DataColumn() {Me.tableEDO_SALDO.id_edoCuentaColumn}, New Global.System.Data.DataColumn() {Me.tableEDO_MERCANCIA.id_edoCuentaColumn})
        Me.tableEDO_MERCANCIA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_REG_EMPRESA_REG_USUARIO", New Global.System.Data.DataColumn() {Me.tableREG_EMPRESA.ID_EMPRESAColumn}, New Global.System.Data.DataColumn() {Me.tableREG_USUARIO.ID_EMPRESAColumn})
        Me.tableREG_USUARIO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ACTAPLANEACION_ACTAPLANEACION_CARGA", New Global.System.Data.DataColumn() {Me.tableACTAPLANEACION.VIDColumn}, New Global.System.Data.DataColumn() {Me.tableACTAPLANEACION_CARGA.VIDColumn})
        Me.tableACTAPLANEACION_CARGA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_EDO_SALDO_EDO_MERCANCIA = New Global.System.Data.DataRelation("FK_EDO_SALDO_EDO_MERCANCIA", New Global.System.Data.DataColumn() {Me.tableEDO_SALDO.id_edoCuentaColumn}, New Global.System.Data.DataColumn() {Me.tableEDO_MERCANCIA.id_edoCuentaColumn}, False)
        Me.Relations.Add(Me.relationFK_EDO_SALDO_EDO_MERCANCIA)
        Me.relationFK_REG_EMPRESA_REG_USUARIO = New Global.System.Data.DataRelation("FK_REG_EMPRESA_REG_USUARIO", New Global.System.Data.DataColumn() {Me.tableREG_EMPRESA.ID_EMPRESAColumn}, New Global.System.Data.DataColumn() {Me.tableREG_USUARIO.ID_EMPRESAColumn}, False)
        Me.Relations.Add(Me.relationFK_REG_EMPRESA_REG_USUARIO)
        Me.relationFK_ACTAPLANEACION_ACTAPLANEACION_CARGA = New Global.System.Data.DataRelation("FK_ACTAPLANEACION_ACTAPLANEACION_CARGA", New Global.System.Data.DataColumn() {Me.tableACTAPLANEACION.VIDColumn}, New Global.System.Data.DataColumn() {Me.tableACTAPLANEACION_CARGA.VIDColumn}, False)
        Me.Relations.Add(Me.relationFK_ACTAPLANEACION_ACTAPLANEACION_CARGA)
        Me.relationCARGASU_CARGASUIMO = New Global.System.Data.DataRelation("CARGASU_CARGASUIMO", New Global.System.Data.DataColumn() {Me.tableCARGASUEXPO.NIDCARGAColumn}, New Global.System.Data.DataColumn() {Me.tableCARGASUEXPOIMO.NIDCARGAColumn}, False)
        Me.Relations.Add(Me.relationCARGASU_CARGASUIMO)
        Me.relationCONTENEDORES_CONTENEDORESIMO = New Global.System.Data.DataRelation("CONTENEDORES_CONTENEDORESIMO", New Global.System.Data.DataColumn() {Me.tableCONTENEDORESEXPO.NIDCONTENEDORColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORESEXPOIMO.NIDCONTENEDORColumn}, False)
        Me.Relations.Add(Me.relationCONTENEDORES_CONTENEDORESIMO)
        Me.relationCONTENEDORESIMPO_CONTENEDORESIMPOIMO = New Global.System.Data.DataRelation("CONTENEDORESIMPO_CONTENEDORESIMPOIMO", New Global.System.Data.DataColumn() {Me.tableCONTENEDORESIMPO.NIDCONTENEDORColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORESIMPOIMO.NIDCONTENEDORColumn}, False)
        Me.Relations.Add(Me.relationCONTENEDORESIMPO_CONTENEDORESIMPOIMO)
        Me.relationCARGASUIMPO_CARGASUIMPOIMO = New Global.System.Data.DataRelation("CARGASUIMPO_CARGASUIMPOIMO", New Global.System.Data.DataColumn() {Me.tableCARGASUIMPO.NIDCARGAColumn}, New Global.System.Data.DataColumn() {Me.tableCARGASUIMPOIMO.NIDCARGAColumn}, False)
        Me.Relations.Add(Me.relationCARGASUIMPO_CARGASUIMPOIMO)
        Me.relationCONTENEDORESCENT_CONTENEDORESCENTIMO = New Global.System.Data.DataRelation("CONTENEDORESCENT_CONTENEDORESCENTIMO", New Global.System.Data.DataColumn() {Me.tableCONTENEDORESCENT.NIDCONTENEDORColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORESCENTIMO.NIDCONTENEDORColumn}, False)
        Me.Relations.Add(Me.relationCONTENEDORESCENT_CONTENEDORESCENTIMO)
        Me.relationCONTENEDORESCSAL_CONTENEDORESCSALIMO = New Global.System.Data.DataRelation("CONTENEDORESCSAL_CONTENEDORESCSALIMO", New Global.System.Data.DataColumn() {Me.tableCONTENEDORESCSAL.NIDCONTENEDORColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORESCSALIMO.NIDCONTENEDORColumn}, False)
        Me.Relations.Add(Me.relationCONTENEDORESCSAL_CONTENEDORESCSALIMO)
        Me.relationCARGASUCENT_CARGASUCENTIMO = New Global.System.Data.DataRelation("CARGASUCENT_CARGASUCENTIMO", New Global.System.Data.DataColumn() {Me.tableCARGASUCENT.NIDCARGAColumn}, New Global.System.Data.DataColumn() {Me.tableCARGASUCENTIMO.NIDCARGAColumn}, False)
        Me.Relations.Add(Me.relationCARGASUCENT_CARGASUCENTIMO)
        Me.relationCARGASUCSAL_CARGASUCSALIMO = New Global.System.Data.DataRelation("CARGASUCSAL_CARGASUCSALIMO", New Global.System.Data.DataColumn() {Me.tableCARGASUCSAL.NIDCARGAColumn}, New Global.System.Data.DataColumn() {Me.tableCARGASUCSALIMO.NIDCARGAColumn}, False)
        Me.Relations.Add(Me.relationCARGASUCSAL_CARGASUCSALIMO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeINCIDENCIAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEDO_SALDO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEDO_MERCANCIA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeREG_EMPRESA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeREG_USUARIO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMANIOBRISTASEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMANIOBRISTASIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNAVIERAEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNAVIERAIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeVEHICULOSEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeVEHICULOSIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEQUIPOSEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEQUIPOSIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAGADUANALEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAGADUANALIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESIMPOIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESEXPOIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUEXPOIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUIMPOIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMCIA_CLIENTE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMCIA_CLIENTE_SEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePLANEACION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeACTAPLANEACION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeACTAPLANEACION_CARGA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRECINTOSIMPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRECINTOSEXPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeARCHIVOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeADUANAMULTIPLE_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSOLUSUARIOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESCENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESCSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESCSALIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCONTENEDORESCENTIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUCENTIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUCENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUCSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCARGASUCSALIMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMANIOBRISTASCENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMANIOBRISTASCSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEQUIPOSCENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEQUIPOSCSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAGADUANALCENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAGADUANALCSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeVEHICULOSCENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeVEHICULOSCSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRECINTOSCENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRECINTOSCSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMAN_SELECT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNAVIERACENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeNAVIERACSAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shadows Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_Auxiliar = New DS_Auxiliar()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class INCIDENCIASDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCIDENCIAS"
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
        
    End Class
    
End Class
