Partial Public Class DS_doctoPlaneacion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AGADUANALRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaneacionRow() As PlaneacionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Planeacion_AGADUANAL")),PlaneacionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Planeacion_AGADUANAL"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAGADUANALNull() As Boolean
            Return Me.IsNull(Me.tableAGADUANAL.NIDAGADUANALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAGADUANALNull()
            Me(Me.tableAGADUANAL.NIDAGADUANALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableAGADUANAL.TIPO_MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MANIOBRANull()
            Me(Me.tableAGADUANAL.TIPO_MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAGADUANAL.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAGADUANAL.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_AGENTEADUANALNull() As Boolean
            Return Me.IsNull(Me.tableAGADUANAL.NOMBRE_AGENTEADUANALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_AGENTEADUANALNull()
            Me(Me.tableAGADUANAL.NOMBRE_AGENTEADUANALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NAVIERARow
        Inherits Global.System.Data.DataRow
        
        Private tableNAVIERA As NAVIERADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAVIERA = CType(Me.Table,NAVIERADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAVIERA.NIDNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDNAVIERA' de la tabla 'NAVIERA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAVIERA.NIDNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAVIERA.TIPOMANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOMANIOBRA' de la tabla 'NAVIERA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAVIERA.TIPOMANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAVIERA.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'NAVIERA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAVIERA.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAVIERA.NOMBRE_NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_NAVIERA' de la tabla 'NAVIERA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAVIERA.NOMBRE_NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaneacionRow() As PlaneacionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Planeacion_NAVIERA")),PlaneacionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Planeacion_NAVIERA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableNAVIERA.NIDNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNAVIERANull()
            Me(Me.tableNAVIERA.NIDNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOMANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableNAVIERA.TIPOMANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOMANIOBRANull()
            Me(Me.tableNAVIERA.TIPOMANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableNAVIERA.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableNAVIERA.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_NAVIERANull() As Boolean
            Return Me.IsNull(Me.tableNAVIERA.NOMBRE_NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_NAVIERANull()
            Me(Me.tableNAVIERA.NOMBRE_NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUELTAIMOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUELTAIMOS As CARGASUELTAIMOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUELTAIMOS = CType(Me.Table,CARGASUELTAIMOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPCARGASUELTA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUELTAIMOS.NIDPCARGASUELTAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPCARGASUELTA' de la tabla 'CARGASUELTAIMOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUELTAIMOS.NIDPCARGASUELTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPLANEACION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUELTAIMOS.NIDPLANEACIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPLANEACION' de la tabla 'CARGASUELTAIMOS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUELTAIMOS.NIDPLANEACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUELTAIMOS.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CARGASUELTAIMOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUELTAIMOS.NIDIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUELTAIMOS.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CARGASUELTAIMOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUELTAIMOS.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUELTAIMOS.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'CARGASUELTAIMOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUELTAIMOS.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUELTAIMOS.NOMBRE_IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_IMO' de la tabla 'CARGASUELTAIMOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUELTAIMOS.NOMBRE_IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGASURow() As CARGASURow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CARGASU_CARGASUELTAIMOS")),CARGASURow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CARGASU_CARGASUELTAIMOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPCARGASUELTANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUELTAIMOS.NIDPCARGASUELTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPCARGASUELTANull()
            Me(Me.tableCARGASUELTAIMOS.NIDPCARGASUELTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPLANEACIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUELTAIMOS.NIDPLANEACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPLANEACIONNull()
            Me(Me.tableCARGASUELTAIMOS.NIDPLANEACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUELTAIMOS.NIDIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCARGASUELTAIMOS.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUELTAIMOS.NIDIMODIVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCARGASUELTAIMOS.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUELTAIMOS.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableCARGASUELTAIMOS.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_IMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUELTAIMOS.NOMBRE_IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_IMONull()
            Me(Me.tableCARGASUELTAIMOS.NOMBRE_IMOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESIMOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTENEDORESIMOS As CONTENEDORESIMOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTENEDORESIMOS = CType(Me.Table,CONTENEDORESIMOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPCONTENEDOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMOS.NIDPCONTENEDORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPCONTENEDOR' de la tabla 'CONTENEDORESIMOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMOS.NIDPCONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPLANEACION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMOS.NIDPLANEACIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPLANEACION' de la tabla 'CONTENEDORESIMOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMOS.NIDPLANEACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMOS.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'CONTENEDORESIMOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMOS.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMOS.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CONTENEDORESIMOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMOS.NIDIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMOS.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CONTENEDORESIMOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMOS.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESIMOS.NOMBRE_IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_IMO' de la tabla 'CONTENEDORESIMOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESIMOS.NOMBRE_IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENEDORESRow() As CONTENEDORESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CONTENEDORES_CONTENEDORESIMOS")),CONTENEDORESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CONTENEDORES_CONTENEDORESIMOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMOS.NIDPCONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPCONTENEDORNull()
            Me(Me.tableCONTENEDORESIMOS.NIDPCONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPLANEACIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMOS.NIDPLANEACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPLANEACIONNull()
            Me(Me.tableCONTENEDORESIMOS.NIDPLANEACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMOS.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableCONTENEDORESIMOS.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMOS.NIDIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCONTENEDORESIMOS.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMOS.NIDIMODIVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCONTENEDORESIMOS.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_IMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESIMOS.NOMBRE_IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_IMONull()
            Me(Me.tableCONTENEDORESIMOS.NOMBRE_IMOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RECINTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableRECINTOS As RECINTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRECINTOS = CType(Me.Table,RECINTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOS.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOS.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOS.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOS.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOS.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOS.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_RECINTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOS.NOMBRE_RECINTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_RECINTO' de la tabla 'RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOS.NOMBRE_RECINTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLAVE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOS.CLAVEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLAVE' de la tabla 'RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOS.CLAVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaneacionRow() As PlaneacionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Planeacion_RECINTOS")),PlaneacionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Planeacion_RECINTOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableRECINTOS.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableRECINTOS.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableRECINTOS.TIPO_MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MANIOBRANull()
            Me(Me.tableRECINTOS.TIPO_MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableRECINTOS.CODIGOColumn)
        End Function
    End Class
    
End Class
