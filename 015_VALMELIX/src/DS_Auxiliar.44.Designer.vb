Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONTENEDORESIMPOIMORow
        Inherits Global.System.Data.DataRow
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMPOIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CONTENEDORESIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMPOIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMPOIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CONTENEDORESIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMPOIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMPOIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CONTENEDORESIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMPOIMO.NIDColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONTENEDOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMPOIMO.NIDCONTENEDORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCONTENEDOR' de la tabla 'CONTENEDORESIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMPOIMO.NIDCONTENEDORColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENEDORESIMPORow() As CONTENEDORESIMPORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CONTENEDORESIMPO_CONTENEDORESIMPOIMO")),CONTENEDORESIMPORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CONTENEDORESIMPO_CONTENEDORESIMPOIMO"))
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMPOIMO.NIDIMOColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCONTENEDORESIMPOIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMPOIMO.NIDIMODIVISIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCONTENEDORESIMPOIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMPOIMO.DESCRIPCIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCONTENEDORESIMPOIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMPOIMO.NIDColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCONTENEDORESIMPOIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMPOIMO.NIDCONTENEDORColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCONTENEDORNull()
            Me(Me.tableCONTENEDORESIMPOIMO.NIDCONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESEXPOIMORow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTENEDORESEXPOIMO As CONTENEDORESEXPOIMODataTable
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTENEDORESEXPOIMO = CType(Me.Table,CONTENEDORESEXPOIMODataTable)
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESEXPOIMO.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CONTENEDORESEXPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESEXPOIMO.NIDIMOColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESEXPOIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CONTENEDORESEXPOIMO' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESEXPOIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESEXPOIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CONTENEDORESEXPOIMO' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESEXPOIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESEXPOIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CONTENEDORESEXPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESEXPOIMO.NIDColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONTENEDOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESEXPOIMO.NIDCONTENEDORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCONTENEDOR' de la tabla 'CONTENEDORESEXPOIMO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESEXPOIMO.NIDCONTENEDORColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENEDORESRow() As CONTENEDORESEXPORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CONTENEDORES_CONTENEDORESIMO")),CONTENEDORESEXPORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CONTENEDORES_CONTENEDORESIMO"))
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESEXPOIMO.NIDIMOColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCONTENEDORESEXPOIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESEXPOIMO.NIDIMODIVISIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCONTENEDORESEXPOIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESEXPOIMO.DESCRIPCIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCONTENEDORESEXPOIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESEXPOIMO.NIDColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCONTENEDORESEXPOIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESEXPOIMO.NIDCONTENEDORColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCONTENEDORNull()
            Me(Me.tableCONTENEDORESEXPOIMO.NIDCONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUEXPOIMORow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUEXPOIMO As CARGASUEXPOIMODataTable
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUEXPOIMO = CType(Me.Table,CARGASUEXPOIMODataTable)
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPOIMO.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CARGASUEXPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPOIMO.NIDIMOColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPOIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CARGASUEXPOIMO' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPOIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPOIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CARGASUEXPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPOIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPOIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CARGASUEXPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPOIMO.NIDColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPOIMO.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUEXPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPOIMO.NIDCARGAColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGASURow() As CARGASUEXPORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CARGASU_CARGASUIMO")),CARGASUEXPORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CARGASU_CARGASUIMO"))
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPOIMO.NIDIMOColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCARGASUEXPOIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPOIMO.NIDIMODIVISIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCARGASUEXPOIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPOIMO.DESCRIPCIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCARGASUEXPOIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPOIMO.NIDColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCARGASUEXPOIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCARGANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPOIMO.NIDCARGAColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCARGANull()
            Me(Me.tableCARGASUEXPOIMO.NIDCARGAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUIMPOIMORow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUIMPOIMO As CARGASUIMPOIMODataTable
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUIMPOIMO = CType(Me.Table,CARGASUIMPOIMODataTable)
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPOIMO.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CARGASUIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPOIMO.NIDIMOColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPOIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CARGASUIMPOIMO' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPOIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPOIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CARGASUIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPOIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPOIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CARGASUIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPOIMO.NIDColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPOIMO.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUIMPOIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPOIMO.NIDCARGAColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGASUIMPORow() As CARGASUIMPORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CARGASUIMPO_CARGASUIMPOIMO")),CARGASUIMPORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CARGASUIMPO_CARGASUIMPOIMO"))
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPOIMO.NIDIMOColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCARGASUIMPOIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPOIMO.NIDIMODIVISIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCARGASUIMPOIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPOIMO.DESCRIPCIONColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCARGASUIMPOIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPOIMO.NIDColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCARGASUIMPOIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCARGANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPOIMO.NIDCARGAColumn)
        End Function
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCARGANull()
            Me(Me.tableCARGASUIMPOIMO.NIDCARGAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MCIA_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        Private tableMCIA_CLIENTE As MCIA_CLIENTEDataTable
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMCIA_CLIENTE = CType(Me.Table,MCIA_CLIENTEDataTable)
        End Sub
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE.vidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid' de la tabla 'MCIA_CLIENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE.vidColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_maniobra' de la tabla 'MCIA_CLIENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE.tipo_maniobraColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE.id_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_mcia' de la tabla 'MCIA_CLIENTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE.id_mciaColumn) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvidNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE.vidColumn)
        End Function
        
    End Class
    
End Class
