Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROGRAMADOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANGA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROGRAMADOS.MANGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANGA' de la tabla 'PROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROGRAMADOS.MANGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TURNOS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROGRAMADOS.TURNOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TURNOS' de la tabla 'PROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROGRAMADOS.TURNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROGRAMADOS.FFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFONDEO' de la tabla 'PROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROGRAMADOS.FFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tablePROGRAMADOS.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tablePROGRAMADOS.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCNull()
            Me(Me.tablePROGRAMADOS.DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tablePROGRAMADOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tablePROGRAMADOS.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsETANull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetETANull()
            Me(Me.tablePROGRAMADOS.ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHORANull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.HORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHORANull()
            Me(Me.tablePROGRAMADOS.HORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablePROGRAMADOS.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tablePROGRAMADOS.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tablePROGRAMADOS.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORIGENDESTINONull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.ORIGENDESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORIGENDESTINONull()
            Me(Me.tablePROGRAMADOS.ORIGENDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.PAISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISNull()
            Me(Me.tablePROGRAMADOS.PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPERMISIONARIONull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.PERMISIONARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPERMISIONARIONull()
            Me(Me.tablePROGRAMADOS.PERMISIONARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tablePROGRAMADOS.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsETFNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.ETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetETFNull()
            Me(Me.tablePROGRAMADOS.ETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsH_ETFNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.H_ETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetH_ETFNull()
            Me(Me.tablePROGRAMADOS.H_ETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANGANull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.MANGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANGANull()
            Me(Me.tablePROGRAMADOS.MANGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTURNOSNull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.TURNOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTURNOSNull()
            Me(Me.tablePROGRAMADOS.TURNOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFONDEONull() As Boolean
            Return Me.IsNull(Me.tablePROGRAMADOS.FFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFONDEONull()
            Me(Me.tablePROGRAMADOS.FFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DISPONIBLESRow
        Inherits Global.System.Data.DataRow
        
        Private tableDISPONIBLES As DISPONIBLESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDISPONIBLES = CType(Me.Table,DISPONIBLESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPONIBLES.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'DISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPONIBLES.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_ATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPONIBLES.F_ATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_ATRAQUE' de la tabla 'DISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPONIBLES.F_ATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPONIBLES.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'DISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPONIBLES.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISPONIBLES.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'DISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISPONIBLES.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableDISPONIBLES.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableDISPONIBLES.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_ATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableDISPONIBLES.F_ATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_ATRAQUENull()
            Me(Me.tableDISPONIBLES.F_ATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableDISPONIBLES.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableDISPONIBLES.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableDISPONIBLES.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableDISPONIBLES.VIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ATRACADOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableATRACADOS As ATRACADOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableATRACADOS = CType(Me.Table,ATRACADOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANDERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.BANDERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BANDERA' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.BANDERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_ATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.F_ATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_ATRAQUE' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.F_ATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_FONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.F_FONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_FONDEO' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.F_FONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMPAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.NOMPAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMPAIS' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.NOMPAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PD() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.PDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PD' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.PDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PO() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.POColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PO' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONS() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.TONSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONS' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.TONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENMIENDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.ENMIENDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ENMIENDA' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.ENMIENDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.MANGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANGA' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.MANGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.ETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ETF' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.ETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DC() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.DCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DC' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableATRACADOS.MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRISTA' de la tabla 'ATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATRACADOS.MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANDERANull() As Boolean
            Return Me.IsNull(Me.tableATRACADOS.BANDERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANDERANull()
            Me(Me.tableATRACADOS.BANDERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableATRACADOS.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableATRACADOS.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableATRACADOS.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableATRACADOS.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
