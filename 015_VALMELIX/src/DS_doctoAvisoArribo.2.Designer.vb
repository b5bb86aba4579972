Option Strict Off
Option Explicit On

Partial Public Class DS_doctoAvisoArribo
    Inherits Global.System.Data.DataSet

    Partial Public Class AVISOARRIBODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LETRADELLAMADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLETRADELLAMADA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MANGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property F_ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_ETA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property F_ETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_ETF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDPAISORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPAISORIGEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PAISORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAISORIGEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDPAISDESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPAISDESTINO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PAISDESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAISDESTINO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDPUERTOORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPUERTOORIGEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PUERTOORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTOORIGEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDPUERTODESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPUERTODESTINO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PUERTODESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTODESTINO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CTEAFACTURARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTEAFACTURAR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDTIPOCARGAIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTIPOCARGAIMPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDTIPOCARGAEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTIPOCARGAEXPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIPOCARGAIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGAIMPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIPOCARGAEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGAEXPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESCRIPCARGAIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGAIMPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESCRIPCARGAEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGAEXPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TONESTIMADAIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADAIMPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TONESTIMADAEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADAEXPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESGPREVIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESGPREVIMPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CARGPREVEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARGPREVEXPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MMSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMSI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDEMPREMOLCADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEMPREMOLCADOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDEMPPILOTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEMPPILOTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NOMBREREMOLCADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBREREMOLCADOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NOMBREPILOTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBREPILOTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDTIPOCARGACABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTIPOCARGACABENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDTIPOCARGACABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTIPOCARGACABSAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIPOCARGACABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGACABENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIPOCARGACABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGACABSAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESCRIPCARGACABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGACABENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESCRIPCARGACABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGACABSAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TONESTIMADACABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADACABENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TONESTIMADACABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADACABSAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESGPREVCABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESGPREVCABENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CARGPREVCABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARGPREVCABSAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OBSERVACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACIONES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AVISOARRIBORow
            Get
                Return CType(Me.Rows(index), AVISOARRIBORow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddAVISOARRIBORow(ByVal row As AVISOARRIBORow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddAVISOARRIBORow(ByVal CODIGO As String, ByVal FECHA_CREACION As String, ByVal EMISOR As String, ByVal VIAJE As String, ByVal IDBUQUE As String, ByVal BUQUE As String, ByVal BANDERA As String, ByVal TRB As String, ByVal TRN As String, ByVal ESLORA As String, ByVal CALADO As String, ByVal LETRADELLAMADA As String, ByVal MANGA As String, ByVal F_ETA As String, ByVal F_ETF As String, ByVal IDPAISORIGEN As String, ByVal PAISORIGEN As String, ByVal IDPAISDESTINO As String, ByVal PAISDESTINO As String, ByVal IDPUERTOORIGEN As String, ByVal PUERTOORIGEN As String, ByVal IDPUERTODESTINO As String, ByVal PUERTODESTINO As String, ByVal CTEAFACTURAR As String, ByVal IDTIPOCARGAIMPO As String, ByVal IDTIPOCARGAEXPO As String, ByVal TIPOCARGAIMPO As String, ByVal TIPOCARGAEXPO As String, ByVal DESCRIPCARGAIMPO As String, ByVal DESCRIPCARGAEXPO As String, ByVal TONESTIMADAIMPO As String, ByVal TONESTIMADAEXPO As String, ByVal DESGPREVIMPO As String, ByVal CARGPREVEXPO As String, ByVal MMSI As String, ByVal IDEMPREMOLCADOR As String, ByVal IDEMPPILOTO As String, ByVal NOMBREREMOLCADOR As String, ByVal NOMBREPILOTO As String, ByVal IDTIPOCARGACABENT As String, ByVal IDTIPOCARGACABSAL As String, ByVal TIPOCARGACABENT As String, ByVal TIPOCARGACABSAL As String, ByVal DESCRIPCARGACABENT As String, ByVal DESCRIPCARGACABSAL As String, ByVal TONESTIMADACABENT As String, ByVal TONESTIMADACABSAL As String, ByVal DESGPREVCABENT As String, ByVal CARGPREVCABSAL As String, ByVal OBSERVACIONES As String) As AVISOARRIBORow
            Dim rowAVISOARRIBORow As AVISOARRIBORow = CType(Me.NewRow, AVISOARRIBORow)
            Dim columnValuesArray() As Object = New Object() {CODIGO, FECHA_CREACION, EMISOR, VIAJE, IDBUQUE, BUQUE, BANDERA, TRB, TRN, ESLORA, CALADO, LETRADELLAMADA, MANGA, F_ETA, F_ETF, IDPAISORIGEN, PAISORIGEN, IDPAISDESTINO, PAISDESTINO, IDPUERTOORIGEN, PUERTOORIGEN, IDPUERTODESTINO, PUERTODESTINO, CTEAFACTURAR, IDTIPOCARGAIMPO, IDTIPOCARGAEXPO, TIPOCARGAIMPO, TIPOCARGAEXPO, DESCRIPCARGAIMPO, DESCRIPCARGAEXPO, TONESTIMADAIMPO, TONESTIMADAEXPO, DESGPREVIMPO, CARGPREVEXPO, MMSI, IDEMPREMOLCADOR, IDEMPPILOTO, NOMBREREMOLCADOR, NOMBREPILOTO, IDTIPOCARGACABENT, IDTIPOCARGACABSAL, TIPOCARGACABENT, TIPOCARGACABSAL, DESCRIPCARGACABENT, DESCRIPCARGACABSAL, TONESTIMADACABENT, TONESTIMADACABSAL, DESGPREVCABENT, CARGPREVCABSAL, OBSERVACIONES}
            rowAVISOARRIBORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAVISOARRIBORow)
            Return rowAVISOARRIBORow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AVISOARRIBODataTable = CType(MyBase.Clone, AVISOARRIBODataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AVISOARRIBODataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCODIGO = Me.Columns("CODIGO")
            Me.columnFECHA_CREACION = Me.Columns("FECHA_CREACION")
            Me.columnEMISOR = Me.Columns("EMISOR")
            Me.columnVIAJE = Me.Columns("VIAJE")
            Me.columnIDBUQUE = Me.Columns("IDBUQUE")
            Me.columnBUQUE = Me.Columns("BUQUE")
            Me.columnBANDERA = Me.Columns("BANDERA")
            Me.columnTRB = Me.Columns("TRB")
            Me.columnTRN = Me.Columns("TRN")
            Me.columnESLORA = Me.Columns("ESLORA")
            Me.columnCALADO = Me.Columns("CALADO")
            Me.columnLETRADELLAMADA = Me.Columns("LETRADELLAMADA")
            Me.columnMANGA = Me.Columns("MANGA")
            Me.columnF_ETA = Me.Columns("F_ETA")
            Me.columnF_ETF = Me.Columns("F_ETF")
            Me.columnIDPAISORIGEN = Me.Columns("IDPAISORIGEN")
            Me.columnPAISORIGEN = Me.Columns("PAISORIGEN")
            Me.columnIDPAISDESTINO = Me.Columns("IDPAISDESTINO")
            Me.columnPAISDESTINO = Me.Columns("PAISDESTINO")
            Me.columnIDPUERTOORIGEN = Me.Columns("IDPUERTOORIGEN")
            Me.columnPUERTOORIGEN = Me.Columns("PUERTOORIGEN")
            Me.columnIDPUERTODESTINO = Me.Columns("IDPUERTODESTINO")
            Me.columnPUERTODESTINO = Me.Columns("PUERTODESTINO")
            Me.columnCTEAFACTURAR = Me.Columns("CTEAFACTURAR")
            Me.columnIDTIPOCARGAIMPO = Me.Columns("IDTIPOCARGAIMPO")
            Me.columnIDTIPOCARGAEXPO = Me.Columns("IDTIPOCARGAEXPO")
            Me.columnTIPOCARGAIMPO = Me.Columns("TIPOCARGAIMPO")
            Me.columnTIPOCARGAEXPO = Me.Columns("TIPOCARGAEXPO")
            Me.columnDESCRIPCARGAIMPO = Me.Columns("DESCRIPCARGAIMPO")
            Me.columnDESCRIPCARGAEXPO = Me.Columns("DESCRIPCARGAEXPO")
            Me.columnTONESTIMADAIMPO = Me.Columns("TONESTIMADAIMPO")
            Me.columnTONESTIMADAEXPO = Me.Columns("TONESTIMADAEXPO")
            Me.columnDESGPREVIMPO = Me.Columns("DESGPREVIMPO")
            Me.columnCARGPREVEXPO = Me.Columns("CARGPREVEXPO")
            Me.columnMMSI = Me.Columns("MMSI")
            Me.columnIDEMPREMOLCADOR = Me.Columns("IDEMPREMOLCADOR")
            Me.columnIDEMPPILOTO = Me.Columns("IDEMPPILOTO")
            Me.columnNOMBREREMOLCADOR = Me.Columns("NOMBREREMOLCADOR")
            Me.columnNOMBREPILOTO = Me.Columns("NOMBREPILOTO")
            Me.columnIDTIPOCARGACABENT = Me.Columns("IDTIPOCARGACABENT")
            Me.columnIDTIPOCARGACABSAL = Me.Columns("IDTIPOCARGACABSAL")
            Me.columnTIPOCARGACABENT = Me.Columns("TIPOCARGACABENT")
            Me.columnTIPOCARGACABSAL = Me.Columns("TIPOCARGACABSAL")
            Me.columnDESCRIPCARGACABENT = Me.Columns("DESCRIPCARGACABENT")
            Me.columnDESCRIPCARGACABSAL = Me.Columns("DESCRIPCARGACABSAL")
            Me.columnTONESTIMADACABENT = Me.Columns("TONESTIMADACABENT")
            Me.columnTONESTIMADACABSAL = Me.Columns("TONESTIMADACABSAL")
            Me.columnDESGPREVCABENT = Me.Columns("DESGPREVCABENT")
            Me.columnCARGPREVCABSAL = Me.Columns("CARGPREVCABSAL")
            Me.columnOBSERVACIONES = Me.Columns("OBSERVACIONES")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODIGO)
            Me.columnFECHA_CREACION = New Global.System.Data.DataColumn("FECHA_CREACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFECHA_CREACION)
            Me.columnEMISOR = New Global.System.Data.DataColumn("EMISOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEMISOR)
            Me.columnVIAJE = New Global.System.Data.DataColumn("VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVIAJE)
            Me.columnIDBUQUE = New Global.System.Data.DataColumn("IDBUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDBUQUE)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBUQUE)
            Me.columnBANDERA = New Global.System.Data.DataColumn("BANDERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBANDERA)
            Me.columnTRB = New Global.System.Data.DataColumn("TRB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTRB)
            Me.columnTRN = New Global.System.Data.DataColumn("TRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTRN)
            Me.columnESLORA = New Global.System.Data.DataColumn("ESLORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnESLORA)
            Me.columnCALADO = New Global.System.Data.DataColumn("CALADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCALADO)
            Me.columnLETRADELLAMADA = New Global.System.Data.DataColumn("LETRADELLAMADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLETRADELLAMADA)
            Me.columnMANGA = New Global.System.Data.DataColumn("MANGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMANGA)
            Me.columnF_ETA = New Global.System.Data.DataColumn("F_ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnF_ETA)
            Me.columnF_ETF = New Global.System.Data.DataColumn("F_ETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnF_ETF)
            Me.columnIDPAISORIGEN = New Global.System.Data.DataColumn("IDPAISORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDPAISORIGEN)
            Me.columnPAISORIGEN = New Global.System.Data.DataColumn("PAISORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPAISORIGEN)
            Me.columnIDPAISDESTINO = New Global.System.Data.DataColumn("IDPAISDESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDPAISDESTINO)
            Me.columnPAISDESTINO = New Global.System.Data.DataColumn("PAISDESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPAISDESTINO)
            Me.columnIDPUERTOORIGEN = New Global.System.Data.DataColumn("IDPUERTOORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDPUERTOORIGEN)
            Me.columnPUERTOORIGEN = New Global.System.Data.DataColumn("PUERTOORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPUERTOORIGEN)
            Me.columnIDPUERTODESTINO = New Global.System.Data.DataColumn("IDPUERTODESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDPUERTODESTINO)
            Me.columnPUERTODESTINO = New Global.System.Data.DataColumn("PUERTODESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPUERTODESTINO)
            Me.columnCTEAFACTURAR = New Global.System.Data.DataColumn("CTEAFACTURAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCTEAFACTURAR)
            Me.columnIDTIPOCARGAIMPO = New Global.System.Data.DataColumn("IDTIPOCARGAIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDTIPOCARGAIMPO)
            Me.columnIDTIPOCARGAEXPO = New Global.System.Data.DataColumn("IDTIPOCARGAEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDTIPOCARGAEXPO)
            Me.columnTIPOCARGAIMPO = New Global.System.Data.DataColumn("TIPOCARGAIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTIPOCARGAIMPO)
            Me.columnTIPOCARGAEXPO = New Global.System.Data.DataColumn("TIPOCARGAEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTIPOCARGAEXPO)
            Me.columnDESCRIPCARGAIMPO = New Global.System.Data.DataColumn("DESCRIPCARGAIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDESCRIPCARGAIMPO)
            Me.columnDESCRIPCARGAEXPO = New Global.System.Data.DataColumn("DESCRIPCARGAEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDESCRIPCARGAEXPO)
            Me.columnTONESTIMADAIMPO = New Global.System.Data.DataColumn("TONESTIMADAIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTONESTIMADAIMPO)
            Me.columnTONESTIMADAEXPO = New Global.System.Data.DataColumn("TONESTIMADAEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTONESTIMADAEXPO)
            Me.columnDESGPREVIMPO = New Global.System.Data.DataColumn("DESGPREVIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDESGPREVIMPO)
            Me.columnCARGPREVEXPO = New Global.System.Data.DataColumn("CARGPREVEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCARGPREVEXPO)
            Me.columnMMSI = New Global.System.Data.DataColumn("MMSI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMMSI)
            Me.columnIDEMPREMOLCADOR = New Global.System.Data.DataColumn("IDEMPREMOLCADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDEMPREMOLCADOR)
            Me.columnIDEMPPILOTO = New Global.System.Data.DataColumn("IDEMPPILOTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDEMPPILOTO)
            Me.columnNOMBREREMOLCADOR = New Global.System.Data.DataColumn("NOMBREREMOLCADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNOMBREREMOLCADOR)
            Me.columnNOMBREPILOTO = New Global.System.Data.DataColumn("NOMBREPILOTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNOMBREPILOTO)
            Me.columnIDTIPOCARGACABENT = New Global.System.Data.DataColumn("IDTIPOCARGACABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDTIPOCARGACABENT)
            Me.columnIDTIPOCARGACABSAL = New Global.System.Data.DataColumn("IDTIPOCARGACABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIDTIPOCARGACABSAL)
            Me.columnTIPOCARGACABENT = New Global.System.Data.DataColumn("TIPOCARGACABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTIPOCARGACABENT)
            Me.columnTIPOCARGACABSAL = New Global.System.Data.DataColumn("TIPOCARGACABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTIPOCARGACABSAL)
            Me.columnDESCRIPCARGACABENT = New Global.System.Data.DataColumn("DESCRIPCARGACABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDESCRIPCARGACABENT)
            Me.columnDESCRIPCARGACABSAL = New Global.System.Data.DataColumn("DESCRIPCARGACABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDESCRIPCARGACABSAL)
            Me.columnTONESTIMADACABENT = New Global.System.Data.DataColumn("TONESTIMADACABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTONESTIMADACABENT)
            Me.columnTONESTIMADACABSAL = New Global.System.Data.DataColumn("TONESTIMADACABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTONESTIMADACABSAL)
            Me.columnDESGPREVCABENT = New Global.System.Data.DataColumn("DESGPREVCABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDESGPREVCABENT)
            Me.columnCARGPREVCABSAL = New Global.System.Data.DataColumn("CARGPREVCABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCARGPREVCABSAL)
            Me.columnOBSERVACIONES = New Global.System.Data.DataColumn("OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOBSERVACIONES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODIGO}, False))
            Me.columnCODIGO.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewAVISOARRIBORow() As AVISOARRIBORow
            Return CType(Me.NewRow, AVISOARRIBORow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AVISOARRIBORow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AVISOARRIBORow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AVISOARRIBORowChangedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBORowChanged(Me, New AVISOARRIBORowChangeEvent(CType(e.Row, AVISOARRIBORow), e.Action))
            End If
        End Sub

    End Class

End Class
