Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRANSPORTESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMEROECONOMICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSPORTES.NUMEROECONOMICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NUMEROECONOMICO' de la tabla 'TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSPORTES.NUMEROECONOMICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSPORTES.MODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MODELO' de la tabla 'TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSPORTES.MODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSPORTES.PLACAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PLACA' de la tabla 'TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSPORTES.PLACAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSPORTES.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCA' de la tabla 'TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSPORTES.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSPORTES.COLORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COLOR' de la tabla 'TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSPORTES.COLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONDUCTOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSPORTES.CONDUCTORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONDUCTOR' de la tabla 'TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSPORTES.CONDUCTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDTRANSPORTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSPORTES.NIDTRANSPORTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDTRANSPORTE' de la tabla 'TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSPORTES.NIDTRANSPORTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIDNull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.SIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIDNull()
            Me(Me.tableTRANSPORTES.SIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDENTIFICADORNull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.IDENTIFICADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDENTIFICADORNull()
            Me(Me.tableTRANSPORTES.IDENTIFICADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableTRANSPORTES.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_EMPRESANull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.NOMBRE_EMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_EMPRESANull()
            Me(Me.tableTRANSPORTES.NOMBRE_EMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMEROECONOMICONull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.NUMEROECONOMICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMEROECONOMICONull()
            Me(Me.tableTRANSPORTES.NUMEROECONOMICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODELONull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.MODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODELONull()
            Me(Me.tableTRANSPORTES.MODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACANull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.PLACAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACANull()
            Me(Me.tableTRANSPORTES.PLACAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCANull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.MARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCANull()
            Me(Me.tableTRANSPORTES.MARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLORNull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.COLORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLORNull()
            Me(Me.tableTRANSPORTES.COLORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONDUCTORNull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.CONDUCTORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONDUCTORNull()
            Me(Me.tableTRANSPORTES.CONDUCTORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDTRANSPORTENull() As Boolean
            Return Me.IsNull(Me.tableTRANSPORTES.NIDTRANSPORTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDTRANSPORTENull()
            Me(Me.tableTRANSPORTES.NIDTRANSPORTEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_TRANSPORTESRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_TRANSPORTES As EMP_TRANSPORTESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_TRANSPORTES = CType(Me.Table,EMP_TRANSPORTESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_TRANSPORTES.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'EMP_TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_TRANSPORTES.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_TRANSPORTES.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'EMP_TRANSPORTES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_TRANSPORTES.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableEMP_TRANSPORTES.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableEMP_TRANSPORTES.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableEMP_TRANSPORTES.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableEMP_TRANSPORTES.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_RECINTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_RECINTOS As EMP_RECINTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_RECINTOS = CType(Me.Table,EMP_RECINTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_RECINTOS.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'EMP_RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_RECINTOS.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_RECINTOS.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'EMP_RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_RECINTOS.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_IMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_RECINTOS.TIPO_IMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_IMPO' de la tabla 'EMP_RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_RECINTOS.TIPO_IMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_EXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_RECINTOS.TIPO_EXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_EXPO' de la tabla 'EMP_RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_RECINTOS.TIPO_EXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECINTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_RECINTOS.RECINTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RECINTO' de la tabla 'EMP_RECINTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_RECINTOS.RECINTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableEMP_RECINTOS.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableEMP_RECINTOS.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableEMP_RECINTOS.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableEMP_RECINTOS.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_IMPONull() As Boolean
            Return Me.IsNull(Me.tableEMP_RECINTOS.TIPO_IMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_IMPONull()
            Me(Me.tableEMP_RECINTOS.TIPO_IMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_EXPONull() As Boolean
            Return Me.IsNull(Me.tableEMP_RECINTOS.TIPO_EXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_EXPONull()
            Me(Me.tableEMP_RECINTOS.TIPO_EXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECINTONull() As Boolean
            Return Me.IsNull(Me.tableEMP_RECINTOS.RECINTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECINTONull()
            Me(Me.tableEMP_RECINTOS.RECINTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REGIMENESRow
        Inherits Global.System.Data.DataRow
        
        Private tableREGIMENES As REGIMENESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREGIMENES = CType(Me.Table,REGIMENESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLAVE() As String
            Get
                Try 
                    Return CType(Me(Me.tableREGIMENES.CLAVEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLAVE' de la tabla 'REGIMENES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREGIMENES.CLAVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableREGIMENES.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'REGIMENES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREGIMENES.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLAVENull() As Boolean
            Return Me.IsNull(Me.tableREGIMENES.CLAVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLAVENull()
            Me(Me.tableREGIMENES.CLAVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableREGIMENES.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableREGIMENES.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AREASRow
        Inherits Global.System.Data.DataRow
        
        Private tableAREAS As AREASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAREAS = CType(Me.Table,AREASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREAS.AREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AREA' de la tabla 'AREAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREAS.AREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_AREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAREAS.DESC_AREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_AREA' de la tabla 'AREAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAREAS.DESC_AREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAREANull() As Boolean
            Return Me.IsNull(Me.tableAREAS.AREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAREANull()
            Me(Me.tableAREAS.AREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_AREANull() As Boolean
            Return Me.IsNull(Me.tableAREAS.DESC_AREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_AREANull()
            Me(Me.tableAREAS.DESC_AREAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BUQUESATRACADOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableBUQUESATRACADOS As BUQUESATRACADOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUQUESATRACADOS = CType(Me.Table,BUQUESATRACADOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.NOMBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBUQUE' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.NOMBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLEPRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.MUELLEPROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLEPRO' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.MUELLEPROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.FFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFONDEO' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.FFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.FATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FATRAQUE' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.FATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANDERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.BANDERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BANDERA' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.BANDERAColumn) = value
            End Set
        End Property
    End Class
    
End Class
