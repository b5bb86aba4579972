Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BUQUESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.DESC_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_BUQUE' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.DESC_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAIS' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.PAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_PAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.NOM_PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOM_PAIS' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.NOM_PAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_BUQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.TIPO_BUQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_BUQ' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.TIPO_BUQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.TRBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRB' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.TRBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.MANGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANGA' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.MANGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.PUNTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUNTAL' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.PUNTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_SERIE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.NUM_SERIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NUM_SERIE' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.NUM_SERIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.NUMERALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NUMERAL' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.NUMERALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUES.TRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRN' de la tabla 'BUQUES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUES.TRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableBUQUES.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.DESC_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_BUQUENull()
            Me(Me.tableBUQUES.DESC_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.PAISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISNull()
            Me(Me.tableBUQUES.PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_PAISNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.NOM_PAISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_PAISNull()
            Me(Me.tableBUQUES.NOM_PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_BUQNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.TIPO_BUQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_BUQNull()
            Me(Me.tableBUQUES.TIPO_BUQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableBUQUES.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableBUQUES.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableBUQUES.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRBNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.TRBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRBNull()
            Me(Me.tableBUQUES.TRBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANGANull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.MANGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANGANull()
            Me(Me.tableBUQUES.MANGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUNTALNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.PUNTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUNTALNull()
            Me(Me.tableBUQUES.PUNTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_SERIENull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.NUM_SERIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_SERIENull()
            Me(Me.tableBUQUES.NUM_SERIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMERALNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.NUMERALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMERALNull()
            Me(Me.tableBUQUES.NUMERALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRNNull() As Boolean
            Return Me.IsNull(Me.tableBUQUES.TRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRNNull()
            Me(Me.tableBUQUES.TRNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMBALAJESRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMBALAJES As EMBALAJESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMBALAJES = CType(Me.Table,EMBALAJESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMBALAJES.EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBALAJE' de la tabla 'EMBALAJES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMBALAJES.EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMBALAJES.DESC_EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_EMBALAJE' de la tabla 'EMBALAJES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMBALAJES.DESC_EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableEMBALAJES.EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBALAJENull()
            Me(Me.tableEMBALAJES.EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_EMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableEMBALAJES.DESC_EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_EMBALAJENull()
            Me(Me.tableEMBALAJES.DESC_EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ROLESEMPRESARow
        Inherits Global.System.Data.DataRow
        
        Private tableROLESEMPRESA As ROLESEMPRESADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableROLESEMPRESA = CType(Me.Table,ROLESEMPRESADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableROLESEMPRESA.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'ROLESEMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableROLESEMPRESA.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableROLESEMPRESA.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'ROLESEMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableROLESEMPRESA.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBAJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableROLESEMPRESA.CBAJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CBAJA' de la tabla 'ROLESEMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableROLESEMPRESA.CBAJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableROLESEMPRESA.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableROLESEMPRESA.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableROLESEMPRESA.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableROLESEMPRESA.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBAJANull() As Boolean
            Return Me.IsNull(Me.tableROLESEMPRESA.CBAJAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBAJANull()
            Me(Me.tableROLESEMPRESA.CBAJAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIPOS_CONTENEDORRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOS_CONTENEDOR As TIPOS_CONTENEDORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOS_CONTENEDOR = CType(Me.Table,TIPOS_CONTENEDORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCONT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_CONTENEDOR.TIPOCONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCONT' de la tabla 'TIPOS_CONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_CONTENEDOR.TIPOCONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCTIPOCONT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCTIPOCONT' de la tabla 'TIPOS_CONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCONTM3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_CONTENEDOR.TIPOCONTM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCONTM3' de la tabla 'TIPOS_CONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_CONTENEDOR.TIPOCONTM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCTIPOCONTM3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCTIPOCONTM3' de la tabla 'TIPOS_CONTENEDOR' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TARA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_CONTENEDOR.TARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TARA' de la tabla 'TIPOS_CONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_CONTENEDOR.TARAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPACIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_CONTENEDOR.CAPACIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAPACIDAD' de la tabla 'TIPOS_CONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_CONTENEDOR.CAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCONTNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_CONTENEDOR.TIPOCONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCONTNull()
            Me(Me.tableTIPOS_CONTENEDOR.TIPOCONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCTIPOCONTNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCTIPOCONTNull()
            Me(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCONTM3Null() As Boolean
            Return Me.IsNull(Me.tableTIPOS_CONTENEDOR.TIPOCONTM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCONTM3Null()
            Me(Me.tableTIPOS_CONTENEDOR.TIPOCONTM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCTIPOCONTM3Null() As Boolean
            Return Me.IsNull(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCTIPOCONTM3Null()
            Me(Me.tableTIPOS_CONTENEDOR.DESCTIPOCONTM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARANull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_CONTENEDOR.TARAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARANull()
            Me(Me.tableTIPOS_CONTENEDOR.TARAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_CONTENEDOR.CAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPACIDADNull()
            Me(Me.tableTIPOS_CONTENEDOR.CAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
