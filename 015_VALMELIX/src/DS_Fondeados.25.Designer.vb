Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLICITUD_ENTRADARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRECINTO_DESDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.IDRECINTO_DESDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDRECINTO_DESDE' de la tabla 'SOLICITUD_ENTRADA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.IDRECINTO_DESDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRECINTO_HASTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.IDRECINTO_HASTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDRECINTO_HASTA' de la tabla 'SOLICITUD_ENTRADA' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.IDRECINTO_HASTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CP' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PEDIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.PEDIMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PEDIMENTO' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.PEDIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIAJE_EXPORTACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.VIAJE_EXPORTACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIAJE_EXPORTACION' de la tabla 'SOLICITUD_ENTRADA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.VIAJE_EXPORTACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO_DESCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.PUERTO_DESCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO_DESCARGA' de la tabla 'SOLICITUD_ENTRADA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.PUERTO_DESCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO_DESCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.NPUERTO_DESCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO_DESCARGA' de la tabla 'SOLICITUD_ENTRADA' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.NPUERTO_DESCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIO_ENTRADANull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.FOLIO_ENTRADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIO_ENTRADANull()
            Me(Me.tableSOLICITUD_ENTRADA.FOLIO_ENTRADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFENTRADANull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.FENTRADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFENTRADANull()
            Me(Me.tableSOLICITUD_ENTRADA.FENTRADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTONull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTONull()
            Me(Me.tableSOLICITUD_ENTRADA.PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableSOLICITUD_ENTRADA.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTICULONull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.ARTICULOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTICULONull()
            Me(Me.tableSOLICITUD_ENTRADA.ARTICULOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGIMENNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.REGIMENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGIMENNull()
            Me(Me.tableSOLICITUD_ENTRADA.REGIMENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPATENTENull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.PATENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPATENTENull()
            Me(Me.tableSOLICITUD_ENTRADA.PATENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADONull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.ESTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADONull()
            Me(Me.tableSOLICITUD_ENTRADA.ESTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUSNull()
            Me(Me.tableSOLICITUD_ENTRADA.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNBUQUENull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.NBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNBUQUENull()
            Me(Me.tableSOLICITUD_ENTRADA.NBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableSOLICITUD_ENTRADA.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFSOLICITUDNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.FSOLICITUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFSOLICITUDNull()
            Me(Me.tableSOLICITUD_ENTRADA.FSOLICITUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAFICONull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.TRAFICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAFICONull()
            Me(Me.tableSOLICITUD_ENTRADA.TRAFICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETANull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.FETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETANull()
            Me(Me.tableSOLICITUD_ENTRADA.FETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBOOKINGNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.BOOKINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBOOKINGNull()
            Me(Me.tableSOLICITUD_ENTRADA.BOOKINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableSOLICITUD_ENTRADA.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGISTRONull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.REGISTROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGISTRONull()
            Me(Me.tableSOLICITUD_ENTRADA.REGISTROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLIENTENull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.CLIENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLIENTENull()
            Me(Me.tableSOLICITUD_ENTRADA.CLIENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIRECCIONNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.DIRECCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIRECCIONNull()
            Me(Me.tableSOLICITUD_ENTRADA.DIRECCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIUDADNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.CIUDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIUDADNull()
            Me(Me.tableSOLICITUD_ENTRADA.CIUDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCNull()
            Me(Me.tableSOLICITUD_ENTRADA.RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDRECINTO_DESDENull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.IDRECINTO_DESDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDRECINTO_DESDENull()
            Me(Me.tableSOLICITUD_ENTRADA.IDRECINTO_DESDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDRECINTO_HASTANull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.IDRECINTO_HASTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDRECINTO_HASTANull()
            Me(Me.tableSOLICITUD_ENTRADA.IDRECINTO_HASTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPNull()
            Me(Me.tableSOLICITUD_ENTRADA.CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPEDIMENTONull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.PEDIMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPEDIMENTONull()
            Me(Me.tableSOLICITUD_ENTRADA.PEDIMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIAJE_EXPORTACIONNull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.VIAJE_EXPORTACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIAJE_EXPORTACIONNull()
            Me(Me.tableSOLICITUD_ENTRADA.VIAJE_EXPORTACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTO_DESCARGANull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.PUERTO_DESCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTO_DESCARGANull()
            Me(Me.tableSOLICITUD_ENTRADA.PUERTO_DESCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTO_DESCARGANull() As Boolean
            Return Me.IsNull(Me.tableSOLICITUD_ENTRADA.NPUERTO_DESCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTO_DESCARGANull()
            Me(Me.tableSOLICITUD_ENTRADA.NPUERTO_DESCARGAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DET_SOLICITUD_ENTRADARow
        Inherits Global.System.Data.DataRow
        
        Private tableDET_SOLICITUD_ENTRADA As DET_SOLICITUD_ENTRADADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDET_SOLICITUD_ENTRADA = CType(Me.Table,DET_SOLICITUD_ENTRADADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO_ENTRADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.FOLIO_ENTRADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FOLIO_ENTRADA' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.FOLIO_ENTRADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PARTIDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.ID_PARTIDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_PARTIDA' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.ID_PARTIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.MARCASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCAS' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.MARCASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBALAJE' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_MCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.DESC_MCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_MCIA' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.DESC_MCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUMINOSA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.VOLUMINOSAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VOLUMINOSA' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.VOLUMINOSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.UNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UN' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.UNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TARA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.TARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TARA' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.TARAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESOBRUTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.PESOBRUTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESOBRUTO' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.PESOBRUTOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
