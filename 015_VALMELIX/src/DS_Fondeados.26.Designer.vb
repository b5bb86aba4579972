Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DET_SOLICITUD_ENTRADARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SELLOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.SELLOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SELLOS' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.SELLOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPACIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.CAPACIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAPACIDAD' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.CAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAFICOCONT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.TRAFICOCONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRAFICOCONT' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.TRAFICOCONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADOCONT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.ESTADOCONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADOCONT' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.ESTADOCONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBALAJENOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJENOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBALAJENOM' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJENOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPONOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDET_SOLICITUD_ENTRADA.TIPONOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPONOM' de la tabla 'DET_SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDET_SOLICITUD_ENTRADA.TIPONOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIO_ENTRADANull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.FOLIO_ENTRADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIO_ENTRADANull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.FOLIO_ENTRADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_PARTIDANull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.ID_PARTIDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_PARTIDANull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.ID_PARTIDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCASNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.MARCASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCASNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.MARCASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBALAJENull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_MCIANull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.DESC_MCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_MCIANull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.DESC_MCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMINOSANull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.VOLUMINOSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMINOSANull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.VOLUMINOSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.UNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.UNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARANull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.TARAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARANull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.TARAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPONull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.TIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESOBRUTONull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.PESOBRUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESOBRUTONull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.PESOBRUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSELLOSNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.SELLOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSELLOSNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.SELLOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.CAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPACIDADNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.CAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAFICOCONTNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.TRAFICOCONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAFICOCONTNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.TRAFICOCONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADOCONTNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.ESTADOCONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADOCONTNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.ESTADOCONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBALAJENOMNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJENOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBALAJENOMNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.EMBALAJENOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPONOMNull() As Boolean
            Return Me.IsNull(Me.tableDET_SOLICITUD_ENTRADA.TIPONOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPONOMNull()
            Me(Me.tableDET_SOLICITUD_ENTRADA.TIPONOMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ARCHIVO_VINSRow
        Inherits Global.System.Data.DataRow
        
        Private tableARCHIVO_VINS As ARCHIVO_VINSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARCHIVO_VINS = CType(Me.Table,ARCHIVO_VINSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MADRINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.MADRINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MADRINA' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.MADRINAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.VINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIN' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.VINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.MODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MODELO' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.MODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCA' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO_ENTRADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.FOLIO_ENTRADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FOLIO_ENTRADA' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.FOLIO_ENTRADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.ESTADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADO' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.ESTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FDEPOSITO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.FDEPOSITOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FDEPOSITO' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.FDEPOSITOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTIDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVO_VINS.PARTIDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PARTIDA' de la tabla 'ARCHIVO_VINS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVO_VINS.PARTIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMADRINANull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.MADRINAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMADRINANull()
            Me(Me.tableARCHIVO_VINS.MADRINAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVINNull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.VINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVINNull()
            Me(Me.tableARCHIVO_VINS.VINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODELONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.MODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODELONull()
            Me(Me.tableARCHIVO_VINS.MODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTONull()
            Me(Me.tableARCHIVO_VINS.PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCANull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.MARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCANull()
            Me(Me.tableARCHIVO_VINS.MARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIO_ENTRADANull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.FOLIO_ENTRADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIO_ENTRADANull()
            Me(Me.tableARCHIVO_VINS.FOLIO_ENTRADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableARCHIVO_VINS.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.ESTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADONull()
            Me(Me.tableARCHIVO_VINS.ESTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFDEPOSITONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.FDEPOSITOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFDEPOSITONull()
            Me(Me.tableARCHIVO_VINS.FDEPOSITOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTIDANull() As Boolean
            Return Me.IsNull(Me.tableARCHIVO_VINS.PARTIDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTIDANull()
            Me(Me.tableARCHIVO_VINS.PARTIDAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FONDEADOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FONDEADOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FONDEADOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FONDEADOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PROGRAMADOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROGRAMADOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PROGRAMADOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PROGRAMADOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DISPONIBLESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DISPONIBLESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DISPONIBLESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DISPONIBLESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ATRACADOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ATRACADOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ATRACADOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ATRACADOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NAVIERARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NAVIERARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NAVIERARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NAVIERARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FACTURARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FACTURARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FACTURARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class
