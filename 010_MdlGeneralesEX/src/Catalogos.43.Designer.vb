Option Compare Text

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIPOS_ARTICULOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARTICULONull()
            Me(Me.tableTIPOS_ARTICULOS.ARTICULOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_ARTICULOS.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableTIPOS_ARTICULOS.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_ARTICULOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableTIPOS_ARTICULOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_ARTICULOS.TIPO_MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MANIOBRANull()
            Me(Me.tableTIPOS_ARTICULOS.TIPO_MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DEMORASRow
        Inherits Global.System.Data.DataRow
        
        Private tableDEMORAS As DEMORASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDEMORAS = CType(Me.Table,DEMORASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEMORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEMORAS.DEMORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DEMORA' de la tabla 'DEMORAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEMORAS.DEMORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCDEMORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEMORAS.DESCDEMORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCDEMORA' de la tabla 'DEMORAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEMORAS.DESCDEMORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEMORANull() As Boolean
            Return Me.IsNull(Me.tableDEMORAS.DEMORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEMORANull()
            Me(Me.tableDEMORAS.DEMORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCDEMORANull() As Boolean
            Return Me.IsNull(Me.tableDEMORAS.DESCDEMORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCDEMORANull()
            Me(Me.tableDEMORAS.DESCDEMORAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SUCESOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSUCESOS As SUCESOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSUCESOS = CType(Me.Table,SUCESOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEMORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSUCESOS.DEMORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DEMORA' de la tabla 'SUCESOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUCESOS.DEMORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUCESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSUCESOS.SUCESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUCESO' de la tabla 'SUCESOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUCESOS.SUCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCSUCESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSUCESOS.DESCSUCESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCSUCESO' de la tabla 'SUCESOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUCESOS.DESCSUCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEDUCIBLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSUCESOS.DEDUCIBLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DEDUCIBLE' de la tabla 'SUCESOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUCESOS.DEDUCIBLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEMORANull() As Boolean
            Return Me.IsNull(Me.tableSUCESOS.DEMORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEMORANull()
            Me(Me.tableSUCESOS.DEMORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUCESONull() As Boolean
            Return Me.IsNull(Me.tableSUCESOS.SUCESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUCESONull()
            Me(Me.tableSUCESOS.SUCESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCSUCESONull() As Boolean
            Return Me.IsNull(Me.tableSUCESOS.DESCSUCESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCSUCESONull()
            Me(Me.tableSUCESOS.DESCSUCESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEDUCIBLENull() As Boolean
            Return Me.IsNull(Me.tableSUCESOS.DEDUCIBLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEDUCIBLENull()
            Me(Me.tableSUCESOS.DEDUCIBLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MODELOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMODELOS As MODELOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMODELOS = CType(Me.Table,MODELOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODELOS.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCA' de la tabla 'MODELOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODELOS.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODELOS.MODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MODELO' de la tabla 'MODELOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODELOS.MODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCMODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODELOS.DESCMODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCMODELO' de la tabla 'MODELOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODELOS.DESCMODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCANull() As Boolean
            Return Me.IsNull(Me.tableMODELOS.MARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCANull()
            Me(Me.tableMODELOS.MARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODELONull() As Boolean
            Return Me.IsNull(Me.tableMODELOS.MODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODELONull()
            Me(Me.tableMODELOS.MODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCMODELONull() As Boolean
            Return Me.IsNull(Me.tableMODELOS.DESCMODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCMODELONull()
            Me(Me.tableMODELOS.DESCMODELOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIPOSMOVRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOSMOV As TIPOSMOVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOSMOV = CType(Me.Table,TIPOSMOVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_mov() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOSMOV.tipo_movColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_mov' de la tabla 'TIPOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOSMOV.tipo_movColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_mov() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOSMOV.desc_movColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desc_mov' de la tabla 'TIPOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOSMOV.desc_movColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_movNull() As Boolean
            Return Me.IsNull(Me.tableTIPOSMOV.tipo_movColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_movNull()
            Me(Me.tableTIPOSMOV.tipo_movColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdesc_movNull() As Boolean
            Return Me.IsNull(Me.tableTIPOSMOV.desc_movColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdesc_movNull()
            Me(Me.tableTIPOSMOV.desc_movColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONCEPTOSMOVRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONCEPTOSMOV As CONCEPTOSMOVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONCEPTOSMOV = CType(Me.Table,CONCEPTOSMOVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_mov() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONCEPTOSMOV.tipo_movColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_mov' de la tabla 'CONCEPTOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONCEPTOSMOV.tipo_movColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cve_concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONCEPTOSMOV.cve_conceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cve_concepto' de la tabla 'CONCEPTOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONCEPTOSMOV.cve_conceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONCEPTOSMOV.desc_conceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desc_concepto' de la tabla 'CONCEPTOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONCEPTOSMOV.desc_conceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property modulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONCEPTOSMOV.moduloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'modulo' de la tabla 'CONCEPTOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONCEPTOSMOV.moduloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acuse() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONCEPTOSMOV.acuseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'acuse' de la tabla 'CONCEPTOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONCEPTOSMOV.acuseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONCEPTOSMOV.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_maniobra' de la tabla 'CONCEPTOSMOV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONCEPTOSMOV.tipo_maniobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_movNull() As Boolean
            Return Me.IsNull(Me.tableCONCEPTOSMOV.tipo_movColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_movNull()
            Me(Me.tableCONCEPTOSMOV.tipo_movColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscve_conceptoNull() As Boolean
            Return Me.IsNull(Me.tableCONCEPTOSMOV.cve_conceptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcve_conceptoNull()
            Me(Me.tableCONCEPTOSMOV.cve_conceptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdesc_conceptoNull() As Boolean
            Return Me.IsNull(Me.tableCONCEPTOSMOV.desc_conceptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdesc_conceptoNull()
            Me(Me.tableCONCEPTOSMOV.desc_conceptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmoduloNull() As Boolean
            Return Me.IsNull(Me.tableCONCEPTOSMOV.moduloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmoduloNull()
            Me(Me.tableCONCEPTOSMOV.moduloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacuseNull() As Boolean
            Return Me.IsNull(Me.tableCONCEPTOSMOV.acuseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacuseNull()
            Me(Me.tableCONCEPTOSMOV.acuseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableCONCEPTOSMOV.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableCONCEPTOSMOV.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TERMINO_CARGARow
        Inherits Global.System.Data.DataRow
        
        Private tableTERMINO_CARGA As TERMINO_CARGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTERMINO_CARGA = CType(Me.Table,TERMINO_CARGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTERMINO_CARGA.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'TERMINO_CARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTERMINO_CARGA.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTERMINO_CARGA.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'TERMINO_CARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTERMINO_CARGA.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableTERMINO_CARGA.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableTERMINO_CARGA.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableTERMINO_CARGA.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableTERMINO_CARGA.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AREAS_ALMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAREAS_ALM As AREAS_ALMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAREAS_ALM = CType(Me.Table,AREAS_ALMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_AREA_ALM() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREAS_ALM.DESC_AREA_ALMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_AREA_ALM' de la tabla 'AREAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREAS_ALM.DESC_AREA_ALMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AREA_ALM() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREAS_ALM.AREA_ALMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AREA_ALM' de la tabla 'AREAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREAS_ALM.AREA_ALMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMACEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREAS_ALM.ALMACENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMACEN' de la tabla 'AREAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREAS_ALM.ALMACENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAGA_ALMACENAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREAS_ALM.PAGA_ALMACENAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAGA_ALMACENAJE' de la tabla 'AREAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREAS_ALM.PAGA_ALMACENAJEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
