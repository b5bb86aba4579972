Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONDUCTORESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIUDADNull()
            Me(Me.tableCONDUCTORES.CIUDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADONull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.ESTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADONull()
            Me(Me.tableCONDUCTORES.ESTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableCONDUCTORES.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDENTIFICADORNull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.IDENTIFICADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDENTIFICADORNull()
            Me(Me.tableCONDUCTORES.IDENTIFICADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_EMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCONDUCTORES.NOMBRE_EMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_EMPRESANull()
            Me(Me.tableCONDUCTORES.NOMBRE_EMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MUELLESDISPONIBLESRow
        Inherits Global.System.Data.DataRow
        
        Private tableMUELLESDISPONIBLES As MUELLESDISPONIBLESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMUELLESDISPONIBLES = CType(Me.Table,MUELLESDISPONIBLESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLESDISPONIBLES.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'MUELLESDISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLESDISPONIBLES.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLESDISPONIBLES.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'MUELLESDISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLESDISPONIBLES.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLESDISPONIBLES.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'MUELLESDISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLESDISPONIBLES.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLESDISPONIBLES.IDMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDMUELLE' de la tabla 'MUELLESDISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLESDISPONIBLES.IDMUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLESDISPONIBLES.FATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FATRAQUE' de la tabla 'MUELLESDISPONIBLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLESDISPONIBLES.FATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableMUELLESDISPONIBLES.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableMUELLESDISPONIBLES.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableMUELLESDISPONIBLES.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableMUELLESDISPONIBLES.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableMUELLESDISPONIBLES.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableMUELLESDISPONIBLES.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMUELLENull() As Boolean
            Return Me.IsNull(Me.tableMUELLESDISPONIBLES.IDMUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMUELLENull()
            Me(Me.tableMUELLESDISPONIBLES.IDMUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableMUELLESDISPONIBLES.FATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATRAQUENull()
            Me(Me.tableMUELLESDISPONIBLES.FATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EQUIPOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableEQUIPOS As EQUIPOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEQUIPOS = CType(Me.Table,EQUIPOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQUIPÓ() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.EQUIPÓColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EQUIPÓ' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.EQUIPÓColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_EQUIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.DESC_EQUIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_EQUIPO' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.DESC_EQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQUIPÓNull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.EQUIPÓColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQUIPÓNull()
            Me(Me.tableEQUIPOS.EQUIPÓColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_EQUIPONull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.DESC_EQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_EQUIPONull()
            Me(Me.tableEQUIPOS.DESC_EQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MANIOBRISTASRow
        Inherits Global.System.Data.DataRow
        
        Private tableMANIOBRISTAS As MANIOBRISTASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMANIOBRISTAS = CType(Me.Table,MANIOBRISTASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTAS.MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRISTA' de la tabla 'MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTAS.MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_CORTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTAS.NOM_CORTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOM_CORTO' de la tabla 'MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTAS.NOM_CORTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_LARGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTAS.NOM_LARGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOM_LARGO' de la tabla 'MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTAS.NOM_LARGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTAS.MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANIOBRISTANull()
            Me(Me.tableMANIOBRISTAS.MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_CORTONull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTAS.NOM_CORTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_CORTONull()
            Me(Me.tableMANIOBRISTAS.NOM_CORTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_LARGONull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTAS.NOM_LARGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_LARGONull()
            Me(Me.tableMANIOBRISTAS.NOM_LARGOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MARCASRow
        Inherits Global.System.Data.DataRow
        
        Private tableMARCAS As MARCASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMARCAS = CType(Me.Table,MARCASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMARCAS.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCA' de la tabla 'MARCAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMARCAS.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMARCAS.DESC_MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_MARCA' de la tabla 'MARCAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMARCAS.DESC_MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCANull() As Boolean
            Return Me.IsNull(Me.tableMARCAS.MARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCANull()
            Me(Me.tableMARCAS.MARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_MARCANull() As Boolean
            Return Me.IsNull(Me.tableMARCAS.DESC_MARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_MARCANull()
            Me(Me.tableMARCAS.DESC_MARCAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MUELLESRow
        Inherits Global.System.Data.DataRow
        
        Private tableMUELLES As MUELLESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMUELLES = CType(Me.Table,MUELLESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LONGITUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.LONGITUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LONGITUD' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.LONGITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROFUNDIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.PROFUNDIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PROFUNDIDAD' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.PROFUNDIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.AREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AREA' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.AREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTOATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTOATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXCENTOATRAQUE' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTOATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTOCABOTAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTOCABOTAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXCENTOCABOTAJE' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTOCABOTAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTOPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTOPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXCENTOPUERTO' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTOPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXCENTODESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.EXCENTODESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXCENTODESC' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.EXCENTODESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBS' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLEREF() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.MUELLEREFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLEREF' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.MUELLEREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'STATUS' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.TIPOMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOMUELLE' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.TIPOMUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.COORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COORD' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.COORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INDICEMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.INDICEMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INDICEMUELLE' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.INDICEMUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBAJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUELLES.CBAJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CBAJA' de la tabla 'MUELLES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUELLES.CBAJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableMUELLES.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableMUELLES.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
