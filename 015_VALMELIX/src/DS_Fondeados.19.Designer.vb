Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROFORMARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ASUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASUBTOTALNull()
            Me(Me.tablePROFORMA.ASUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATARIFAMALTIEMPONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ATARIFAMALTIEMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATARIFAMALTIEMPONull()
            Me(Me.tablePROFORMA.ATARIFAMALTIEMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATOTALNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ATOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATOTALNull()
            Me(Me.tablePROFORMA.ATOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATRAQUENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.FATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATRAQUENull()
            Me(Me.tablePROFORMA.FATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFINOPNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.FFINOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFINOPNull()
            Me(Me.tablePROFORMA.FFINOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFSALIDANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.FSALIDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFSALIDANull()
            Me(Me.tablePROFORMA.FSALIDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHATRAQUENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.HATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHATRAQUENull()
            Me(Me.tablePROFORMA.HATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHFINOPNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.HFINOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHFINOPNull()
            Me(Me.tablePROFORMA.HFINOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSALIDANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.HSALIDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSALIDANull()
            Me(Me.tablePROFORMA.HSALIDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNAVIERANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.IDNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNAVIERANull()
            Me(Me.tablePROFORMA.IDNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDESC1Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PDESC1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDESC1Null()
            Me(Me.tablePROFORMA.PDESC1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDESC2Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PDESC2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDESC2Null()
            Me(Me.tablePROFORMA.PDESC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDESCDIARIONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PDESCDIARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDESCDIARIONull()
            Me(Me.tablePROFORMA.PDESCDIARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDIARIONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PDIARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDIARIONull()
            Me(Me.tablePROFORMA.PDIARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPFIJONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PFIJOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPFIJONull()
            Me(Me.tablePROFORMA.PFIJOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIVANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIVANull()
            Me(Me.tablePROFORMA.PIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINTERESNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PINTERESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINTERESNull()
            Me(Me.tablePROFORMA.PINTERESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PSUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSUBTOTALNull()
            Me(Me.tablePROFORMA.PSUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPVARIABLENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PVARIABLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPVARIABLENull()
            Me(Me.tablePROFORMA.PVARIABLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCNull()
            Me(Me.tablePROFORMA.RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tablePROFORMA.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENMIENDANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ENMIENDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENMIENDANull()
            Me(Me.tablePROFORMA.ENMIENDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tablePROFORMA.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFACTURAR_ANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.FACTURAR_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFACTURAR_ANull()
            Me(Me.tablePROFORMA.FACTURAR_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMALTIEMPONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.MALTIEMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMALTIEMPONull()
            Me(Me.tablePROFORMA.MALTIEMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tablePROFORMA.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTDA_BUQ_MUELLENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PTDA_BUQ_MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTDA_BUQ_MUELLENull()
            Me(Me.tablePROFORMA.PTDA_BUQ_MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALDONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.SALDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALDONull()
            Me(Me.tablePROFORMA.SALDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUSNull()
            Me(Me.tablePROFORMA.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOMUELLENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.TIPOMUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOMUELLENull()
            Me(Me.tablePROFORMA.TIPOMUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRBNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.TRBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRBNull()
            Me(Me.tablePROFORMA.TRBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIAJENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIAJENull()
            Me(Me.tablePROFORMA.VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTOTALNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.PTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTOTALNull()
            Me(Me.tablePROFORMA.PTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAIVANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.AIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAIVANull()
            Me(Me.tablePROFORMA.AIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADIATOTNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ESTADIATOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADIATOTNull()
            Me(Me.tablePROFORMA.ESTADIATOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADIANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ESTADIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADIANull()
            Me(Me.tablePROFORMA.ESTADIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADIAMALTIEMPONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ESTADIAMALTIEMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADIAMALTIEMPONull()
            Me(Me.tablePROFORMA.ESTADIAMALTIEMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDOPUERTONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.EDOPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDOPUERTONull()
            Me(Me.tablePROFORMA.EDOPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDOATRAQUENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.EDOATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDOATRAQUENull()
            Me(Me.tablePROFORMA.EDOATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELEFONONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.TELEFONOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELEFONONull()
            Me(Me.tablePROFORMA.TELEFONOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAILNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAILNull()
            Me(Me.tablePROFORMA.MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_IMPORTENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.P_IMPORTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_IMPORTENull()
            Me(Me.tablePROFORMA.P_IMPORTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_IMPORTENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.T_IMPORTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_IMPORTENull()
            Me(Me.tablePROFORMA.T_IMPORTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_SERVICIONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.T_SERVICIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_SERVICIONull()
            Me(Me.tablePROFORMA.T_SERVICIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_REFERENCIANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.C_REFERENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_REFERENCIANull()
            Me(Me.tablePROFORMA.C_REFERENCIAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAGODESG_MCIARow
        Inherits Global.System.Data.DataRow
        
        Private tablePAGODESG_MCIA As PAGODESG_MCIADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAGODESG_MCIA = CType(Me.Table,PAGODESG_MCIADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_MCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.ID_MCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_MCIA' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.ID_MCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTDA_MCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.PTDA_MCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PTDA_MCIA' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.PTDA_MCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MERCANCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.TIPO_MERCANCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MERCANCIA' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.TIPO_MERCANCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCA' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_MCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.DESC_MCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_MCIA' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.DESC_MCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.DESC_EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_EMBALAJE' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.DESC_EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FZARPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.FZARPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FZARPE' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.FZARPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.SUBTOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUBTOTAL' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCUENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAGODESG_MCIA.DESCUENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCUENTO' de la tabla 'PAGODESG_MCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAGODESG_MCIA.DESCUENTOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
