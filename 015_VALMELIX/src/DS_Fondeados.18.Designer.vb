Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROFORMARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFINOP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.FFINOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFINOP' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.FFINOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSALIDA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.FSALIDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FSALIDA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.FSALIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.HATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HATRAQUE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.HATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HFINOP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.HFINOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HFINOP' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.HFINOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSALIDA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.HSALIDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HSALIDA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.HSALIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.IDNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDNAVIERA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.IDNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDESC1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PDESC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PDESC1' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PDESC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDESC2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PDESC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PDESC2' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PDESC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDESCDIARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PDESCDIARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PDESCDIARIO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PDESCDIARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDIARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PDIARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PDIARIO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PDIARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PFIJO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PFIJOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PFIJO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PFIJOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PIVA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PINTERES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PINTERESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PINTERES' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PINTERESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSUBTOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PSUBTOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PSUBTOTAL' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PSUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PVARIABLE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PVARIABLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PVARIABLE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PVARIABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENMIENDA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.ENMIENDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ENMIENDA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.ENMIENDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURAR_A() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.FACTURAR_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FACTURAR_A' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.FACTURAR_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MALTIEMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.MALTIEMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MALTIEMPO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.MALTIEMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTDA_BUQ_MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PTDA_BUQ_MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PTDA_BUQ_MUELLE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PTDA_BUQ_MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALDO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.SALDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SALDO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.SALDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'STATUS' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.TIPOMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOMUELLE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.TIPOMUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.TRBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRB' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.TRBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.VIAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIAJE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.VIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.PTOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PTOTAL' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.PTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.AIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AIVA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.AIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADIATOT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.ESTADIATOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADIATOT' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.ESTADIATOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.ESTADIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADIA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.ESTADIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADIAMALTIEMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.ESTADIAMALTIEMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADIAMALTIEMPO' de la tabla 'PROFORMA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.ESTADIAMALTIEMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDOPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.EDOPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EDOPUERTO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.EDOPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDOATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.EDOATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EDOATRAQUE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.EDOATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEFONO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.TELEFONOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TELEFONO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.TELEFONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MAIL' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_IMPORTE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.P_IMPORTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'P_IMPORTE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.P_IMPORTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_IMPORTE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.T_IMPORTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'T_IMPORTE' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.T_IMPORTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_SERVICIO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.T_SERVICIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'T_SERVICIO' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.T_SERVICIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_REFERENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA.C_REFERENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'C_REFERENCIA' de la tabla 'PROFORMA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA.C_REFERENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAATRAQUENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.AATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAATRAQUENull()
            Me(Me.tablePROFORMA.AATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADESCNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ADESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADESCNull()
            Me(Me.tablePROFORMA.ADESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADESC2Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.ADESC2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADESC2Null()
            Me(Me.tablePROFORMA.ADESC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAINTATRAQUENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.AINTATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAINTATRAQUENull()
            Me(Me.tablePROFORMA.AINTATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAINTMALTIEMPONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA.AINTMALTIEMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAINTMALTIEMPONull()
            Me(Me.tablePROFORMA.AINTMALTIEMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
