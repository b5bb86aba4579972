Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONOCIMIENTOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tableCONOCIMIENTOS.TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALNull()
            Me(Me.tableCONOCIMIENTOS.TOTALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PROFORMA_ALMRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROFORMA_ALM As PROFORMA_ALMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROFORMA_ALM = CType(Me.Table,PROFORMA_ALMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PATENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.PATENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PATENTE' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.PATENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.AGENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGENTE' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.AGENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEMISION() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.FEMISIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEMISION' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.FEMISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.TIPOMANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOMANIOBRA' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.TIPOMANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.VIAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIAJE' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.VIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTIDAS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.PARTIDASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PARTIDAS' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.PARTIDASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTOORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.PTOORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PTOORIGEN' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.PTOORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.IDMCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDMCIA' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.IDMCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALM1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.ALM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALM1' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.ALM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIAS1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.DIAS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIAS1' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.DIAS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALM2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.ALM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALM2' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.ALM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIAS2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.DIAS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIAS2' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.DIAS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.ALM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALM3' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.ALM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIAS3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.DIAS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIAS3' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.DIAS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPALM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.IMPALMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPALM' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.IMPALMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCUENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.DESCUENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCUENTO' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.DESCUENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INTERESES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.INTERESESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INTERESES' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.INTERESESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.SUBTOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUBTOTAL' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROFORMA_ALM.TOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TOTAL' de la tabla 'PROFORMA_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROFORMA_ALM.TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPATENTENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.PATENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPATENTENull()
            Me(Me.tablePROFORMA_ALM.PATENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGENTENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.AGENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGENTENull()
            Me(Me.tablePROFORMA_ALM.AGENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEMISIONNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.FEMISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEMISIONNull()
            Me(Me.tablePROFORMA_ALM.FEMISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOMANIOBRANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.TIPOMANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOMANIOBRANull()
            Me(Me.tablePROFORMA_ALM.TIPOMANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIAJENull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIAJENull()
            Me(Me.tablePROFORMA_ALM.VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTIDASNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.PARTIDASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTIDASNull()
            Me(Me.tablePROFORMA_ALM.PARTIDASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTOORIGENNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.PTOORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTOORIGENNull()
            Me(Me.tablePROFORMA_ALM.PTOORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMCIANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.IDMCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMCIANull()
            Me(Me.tablePROFORMA_ALM.IDMCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALM1Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.ALM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALM1Null()
            Me(Me.tablePROFORMA_ALM.ALM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIAS1Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.DIAS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIAS1Null()
            Me(Me.tablePROFORMA_ALM.DIAS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALM2Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.ALM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALM2Null()
            Me(Me.tablePROFORMA_ALM.ALM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIAS2Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.DIAS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIAS2Null()
            Me(Me.tablePROFORMA_ALM.DIAS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALM3Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.ALM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALM3Null()
            Me(Me.tablePROFORMA_ALM.ALM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIAS3Null() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.DIAS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIAS3Null()
            Me(Me.tablePROFORMA_ALM.DIAS3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPALMNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.IMPALMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPALMNull()
            Me(Me.tablePROFORMA_ALM.IMPALMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCUENTONull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.DESCUENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCUENTONull()
            Me(Me.tablePROFORMA_ALM.DESCUENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINTERESESNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.INTERESESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINTERESESNull()
            Me(Me.tablePROFORMA_ALM.INTERESESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.SUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALNull()
            Me(Me.tablePROFORMA_ALM.SUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tablePROFORMA_ALM.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tablePROFORMA_ALM.TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALNull()
            Me(Me.tablePROFORMA_ALM.TOTALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LIBERACIONESRow
        Inherits Global.System.Data.DataRow
        
        Private tableLIBERACIONES As LIBERACIONESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLIBERACIONES = CType(Me.Table,LIBERACIONESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'LIBERACIONES' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_MCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.ID_MCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_MCIA' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.ID_MCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTDA_MCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.PTDA_MCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PTDA_MCIA' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.PTDA_MCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MERCANCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.TIPO_MERCANCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MERCANCIA' de la tabla 'LIBERACIONES' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.TIPO_MERCANCIAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
