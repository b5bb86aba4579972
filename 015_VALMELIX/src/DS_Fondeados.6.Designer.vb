Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROFORMADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADESC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADESC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AINTATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAINTATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AINTMALTIEMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAINTMALTIEMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASUBTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASUBTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATARIFAMALTIEMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATARIFAMALTIEMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FFINOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFINOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FSALIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSALIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HFINOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHFINOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSALIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSALIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDNAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDESC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDESC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDESC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDESC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDESCDIARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDESCDIARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDIARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDIARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PFIJOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFIJO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINTERESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPINTERES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSUBTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSUBTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PVARIABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVARIABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENMIENDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENMIENDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESLORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESLORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FACTURAR_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTURAR_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MALTIEMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMALTIEMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTDA_BUQ_MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTDA_BUQ_MUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOMUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADIATOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADIATOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADIAMALTIEMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADIAMALTIEMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDOPUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDOPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDOATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDOATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELEFONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELEFONO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_IMPORTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_IMPORTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_IMPORTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_IMPORTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_SERVICIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_SERVICIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_REFERENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_REFERENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROFORMARow
            Get
                Return CType(Me.Rows(index),PROFORMARow)
            End Get
        End Property
        
        Public Event PROFORMARowChanging As PROFORMARowChangeEventHandler
        
        Public Event PROFORMARowChanged As PROFORMARowChangeEventHandler
        
        Public Event PROFORMARowDeleting As PROFORMARowChangeEventHandler
        
        Public Event PROFORMARowDeleted As PROFORMARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPROFORMARow(ByVal row As PROFORMARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPROFORMARow(ByVal AATRAQUE As String, ByVal ADESC As String, ByVal ADESC2 As String, ByVal AINTATRAQUE As String, ByVal AINTMALTIEMPO As String, ByVal ASUBTOTAL As String, ByVal ATARIFAMALTIEMPO As String, ByVal ATOTAL As String, ByVal FATRAQUE As String, ByVal FFINOP As String, ByVal FSALIDA As String, ByVal HATRAQUE As String, ByVal HFINOP As String, ByVal HSALIDA As String, ByVal IDNAVIERA As String, ByVal PDESC1 As String, ByVal PDESC2 As String, ByVal PDESCDIARIO As String, ByVal PDIARIO As String, ByVal PFIJO As String, ByVal PIVA As String, ByVal PINTERES As String, ByVal PSUBTOTAL As String, ByVal PVARIABLE As String, ByVal RFC As String, ByVal BUQUE As String, ByVal ENMIENDA As String, ByVal ESLORA As String, ByVal FACTURAR_A As String, ByVal MALTIEMPO As String, ByVal MUELLE As String, ByVal PTDA_BUQ_MUELLE As String, ByVal SALDO As String, ByVal STATUS As String, ByVal TIPOMUELLE As String, ByVal TRB As String, ByVal VIAJE As String, ByVal PTOTAL As String, ByVal AIVA As String, ByVal ESTADIATOT As String, ByVal ESTADIA As String, ByVal ESTADIAMALTIEMPO As String, ByVal EDOPUERTO As String, ByVal EDOATRAQUE As String, ByVal TELEFONO As String, ByVal MAIL As String, ByVal P_IMPORTE As String, ByVal T_IMPORTE As String, ByVal T_SERVICIO As String, ByVal C_REFERENCIA As String) As PROFORMARow
            Dim rowPROFORMARow As PROFORMARow = CType(Me.NewRow,PROFORMARow)
            Dim columnValuesArray() As Object = New Object() {AATRAQUE, ADESC, ADESC2, AINTATRAQUE, AINTMALTIEMPO, ASUBTOTAL, ATARIFAMALTIEMPO, ATOTAL, FATRAQUE, FFINOP, FSALIDA, HATRAQUE, HFINOP, HSALIDA, IDNAVIERA, PDESC1, PDESC2, PDESCDIARIO, PDIARIO, PFIJO, PIVA, PINTERES, PSUBTOTAL, PVARIABLE, RFC, BUQUE, ENMIENDA, ESLORA, FACTURAR_A, MALTIEMPO, MUELLE, PTDA_BUQ_MUELLE, SALDO, STATUS, TIPOMUELLE, TRB, VIAJE, PTOTAL, AIVA, ESTADIATOT, ESTADIA, ESTADIAMALTIEMPO, EDOPUERTO, EDOATRAQUE, TELEFONO, MAIL, P_IMPORTE, T_IMPORTE, T_SERVICIO, C_REFERENCIA}
            rowPROFORMARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROFORMARow)
            Return rowPROFORMARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROFORMADataTable = CType(MyBase.Clone,PROFORMADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROFORMADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAATRAQUE = MyBase.Columns("AATRAQUE")
            Me.columnADESC = MyBase.Columns("ADESC")
            Me.columnADESC2 = MyBase.Columns("ADESC2")
            Me.columnAINTATRAQUE = MyBase.Columns("AINTATRAQUE")
            Me.columnAINTMALTIEMPO = MyBase.Columns("AINTMALTIEMPO")
            Me.columnASUBTOTAL = MyBase.Columns("ASUBTOTAL")
            Me.columnATARIFAMALTIEMPO = MyBase.Columns("ATARIFAMALTIEMPO")
            Me.columnATOTAL = MyBase.Columns("ATOTAL")
            Me.columnFATRAQUE = MyBase.Columns("FATRAQUE")
            Me.columnFFINOP = MyBase.Columns("FFINOP")
            Me.columnFSALIDA = MyBase.Columns("FSALIDA")
            Me.columnHATRAQUE = MyBase.Columns("HATRAQUE")
            Me.columnHFINOP = MyBase.Columns("HFINOP")
            Me.columnHSALIDA = MyBase.Columns("HSALIDA")
            Me.columnIDNAVIERA = MyBase.Columns("IDNAVIERA")
            Me.columnPDESC1 = MyBase.Columns("PDESC1")
            Me.columnPDESC2 = MyBase.Columns("PDESC2")
            Me.columnPDESCDIARIO = MyBase.Columns("PDESCDIARIO")
            Me.columnPDIARIO = MyBase.Columns("PDIARIO")
            Me.columnPFIJO = MyBase.Columns("PFIJO")
            Me.columnPIVA = MyBase.Columns("PIVA")
            Me.columnPINTERES = MyBase.Columns("PINTERES")
            Me.columnPSUBTOTAL = MyBase.Columns("PSUBTOTAL")
            Me.columnPVARIABLE = MyBase.Columns("PVARIABLE")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnENMIENDA = MyBase.Columns("ENMIENDA")
            Me.columnESLORA = MyBase.Columns("ESLORA")
            Me.columnFACTURAR_A = MyBase.Columns("FACTURAR_A")
            Me.columnMALTIEMPO = MyBase.Columns("MALTIEMPO")
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnPTDA_BUQ_MUELLE = MyBase.Columns("PTDA_BUQ_MUELLE")
            Me.columnSALDO = MyBase.Columns("SALDO")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnTIPOMUELLE = MyBase.Columns("TIPOMUELLE")
            Me.columnTRB = MyBase.Columns("TRB")
            Me.columnVIAJE = MyBase.Columns("VIAJE")
            Me.columnPTOTAL = MyBase.Columns("PTOTAL")
            Me.columnAIVA = MyBase.Columns("AIVA")
            Me.columnESTADIATOT = MyBase.Columns("ESTADIATOT")
            Me.columnESTADIA = MyBase.Columns("ESTADIA")
            Me.columnESTADIAMALTIEMPO = MyBase.Columns("ESTADIAMALTIEMPO")
            Me.columnEDOPUERTO = MyBase.Columns("EDOPUERTO")
            Me.columnEDOATRAQUE = MyBase.Columns("EDOATRAQUE")
            Me.columnTELEFONO = MyBase.Columns("TELEFONO")
            Me.columnMAIL = MyBase.Columns("MAIL")
            Me.columnP_IMPORTE = MyBase.Columns("P_IMPORTE")
            Me.columnT_IMPORTE = MyBase.Columns("T_IMPORTE")
            Me.columnT_SERVICIO = MyBase.Columns("T_SERVICIO")
            Me.columnC_REFERENCIA = MyBase.Columns("C_REFERENCIA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAATRAQUE = New Global.System.Data.DataColumn("AATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAATRAQUE)
            Me.columnADESC = New Global.System.Data.DataColumn("ADESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADESC)
            Me.columnADESC2 = New Global.System.Data.DataColumn("ADESC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADESC2)
            Me.columnAINTATRAQUE = New Global.System.Data.DataColumn("AINTATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAINTATRAQUE)
            Me.columnAINTMALTIEMPO = New Global.System.Data.DataColumn("AINTMALTIEMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAINTMALTIEMPO)
            Me.columnASUBTOTAL = New Global.System.Data.DataColumn("ASUBTOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASUBTOTAL)
            Me.columnATARIFAMALTIEMPO = New Global.System.Data.DataColumn("ATARIFAMALTIEMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATARIFAMALTIEMPO)
            Me.columnATOTAL = New Global.System.Data.DataColumn("ATOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATOTAL)
            Me.columnFATRAQUE = New Global.System.Data.DataColumn("FATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATRAQUE)
            Me.columnFFINOP = New Global.System.Data.DataColumn("FFINOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFINOP)
            Me.columnFSALIDA = New Global.System.Data.DataColumn("FSALIDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSALIDA)
            Me.columnHATRAQUE = New Global.System.Data.DataColumn("HATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHATRAQUE)
            Me.columnHFINOP = New Global.System.Data.DataColumn("HFINOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHFINOP)
            Me.columnHSALIDA = New Global.System.Data.DataColumn("HSALIDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSALIDA)
            Me.columnIDNAVIERA = New Global.System.Data.DataColumn("IDNAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNAVIERA)
            Me.columnPDESC1 = New Global.System.Data.DataColumn("PDESC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDESC1)
            Me.columnPDESC2 = New Global.System.Data.DataColumn("PDESC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDESC2)
            Me.columnPDESCDIARIO = New Global.System.Data.DataColumn("PDESCDIARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDESCDIARIO)
            Me.columnPDIARIO = New Global.System.Data.DataColumn("PDIARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDIARIO)
            Me.columnPFIJO = New Global.System.Data.DataColumn("PFIJO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFIJO)
            Me.columnPIVA = New Global.System.Data.DataColumn("PIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIVA)
            Me.columnPINTERES = New Global.System.Data.DataColumn("PINTERES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINTERES)
            Me.columnPSUBTOTAL = New Global.System.Data.DataColumn("PSUBTOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSUBTOTAL)
            Me.columnPVARIABLE = New Global.System.Data.DataColumn("PVARIABLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVARIABLE)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnENMIENDA = New Global.System.Data.DataColumn("ENMIENDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENMIENDA)
            Me.columnESLORA = New Global.System.Data.DataColumn("ESLORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESLORA)
            Me.columnFACTURAR_A = New Global.System.Data.DataColumn("FACTURAR_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTURAR_A)
            Me.columnMALTIEMPO = New Global.System.Data.DataColumn("MALTIEMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMALTIEMPO)
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnPTDA_BUQ_MUELLE = New Global.System.Data.DataColumn("PTDA_BUQ_MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTDA_BUQ_MUELLE)
            Me.columnSALDO = New Global.System.Data.DataColumn("SALDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALDO)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnTIPOMUELLE = New Global.System.Data.DataColumn("TIPOMUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOMUELLE)
            Me.columnTRB = New Global.System.Data.DataColumn("TRB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRB)
            Me.columnVIAJE = New Global.System.Data.DataColumn("VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIAJE)
            Me.columnPTOTAL = New Global.System.Data.DataColumn("PTOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTOTAL)
            Me.columnAIVA = New Global.System.Data.DataColumn("AIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAIVA)
            Me.columnESTADIATOT = New Global.System.Data.DataColumn("ESTADIATOT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADIATOT)
            Me.columnESTADIA = New Global.System.Data.DataColumn("ESTADIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADIA)
            Me.columnESTADIAMALTIEMPO = New Global.System.Data.DataColumn("ESTADIAMALTIEMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADIAMALTIEMPO)
            Me.columnEDOPUERTO = New Global.System.Data.DataColumn("EDOPUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOPUERTO)
            Me.columnEDOATRAQUE = New Global.System.Data.DataColumn("EDOATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDOATRAQUE)
            Me.columnTELEFONO = New Global.System.Data.DataColumn("TELEFONO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEFONO)
            Me.columnMAIL = New Global.System.Data.DataColumn("MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAIL)
            Me.columnP_IMPORTE = New Global.System.Data.DataColumn("P_IMPORTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_IMPORTE)
            Me.columnT_IMPORTE = New Global.System.Data.DataColumn("T_IMPORTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_IMPORTE)
            Me.columnT_SERVICIO = New Global.System.Data.DataColumn("T_SERVICIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_SERVICIO)
            Me.columnC_REFERENCIA = New Global.System.Data.DataColumn("C_REFERENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_REFERENCIA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPROFORMARow() As PROFORMARow
            Return CType(Me.NewRow,PROFORMARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROFORMARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROFORMARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROFORMARowChangedEvent) Is Nothing) Then
                RaiseEvent PROFORMARowChanged(Me, New PROFORMARowChangeEvent(CType(e.Row,PROFORMARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROFORMARowChangingEvent) Is Nothing) Then
                RaiseEvent PROFORMARowChanging(Me, New PROFORMARowChangeEvent(CType(e.Row,PROFORMARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PROFORMARowDeletedEvent) Is Nothing) Then
                RaiseEvent PROFORMARowDeleted(Me, New PROFORMARowChangeEvent(CType(e.Row,PROFORMARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PROFORMARowDeletingEvent) Is Nothing) Then
                RaiseEvent PROFORMARowDeleting(Me, New PROFORMARowChangeEvent(CType(e.Row,PROFORMARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePROFORMARow(ByVal row As PROFORMARow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
