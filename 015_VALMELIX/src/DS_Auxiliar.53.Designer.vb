Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CARGASUCSALRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NIDCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableCARGASUCSAL.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NIDEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMBALAJENull()
            Me(Me.tableCARGASUCSAL.NIDEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableCARGASUCSAL.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableCARGASUCSAL.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCARGASUCSAL.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableCARGASUCSAL.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableCARGASUCSAL.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAREANull()
            Me(Me.tableCARGASUCSAL.NAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMBALAJENull()
            Me(Me.tableCARGASUCSAL.NEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPRODUCTONull()
            Me(Me.tableCARGASUCSAL.NPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableCARGASUCSAL.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableCARGASUCSAL.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCARGANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NIDCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCARGANull()
            Me(Me.tableCARGASUCSAL.NIDCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableCARGASUCSAL.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSAL.NEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMPRESANull()
            Me(Me.tableCARGASUCSAL.NEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCARGASUCSALIMORows() As CARGASUCSALIMORow()
            If (Me.Table.ChildRelations("CARGASUCSAL_CARGASUCSALIMO") Is Nothing) Then
                Return New CARGASUCSALIMORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CARGASUCSAL_CARGASUCSALIMO")),CARGASUCSALIMORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUCSALIMORow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUCSALIMO As CARGASUCSALIMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUCSALIMO = CType(Me.Table,CARGASUCSALIMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSALIMO.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CARGASUCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSALIMO.NIDIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSALIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CARGASUCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSALIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSALIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CARGASUCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSALIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSALIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CARGASUCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSALIMO.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSALIMO.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSALIMO.NIDCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGASUCSALRow() As CARGASUCSALRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CARGASUCSAL_CARGASUCSALIMO")),CARGASUCSALRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CARGASUCSAL_CARGASUCSALIMO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSALIMO.NIDIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCARGASUCSALIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSALIMO.NIDIMODIVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCARGASUCSALIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSALIMO.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCARGASUCSALIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSALIMO.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCARGASUCSALIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCARGANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCSALIMO.NIDCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCARGANull()
            Me(Me.tableCARGASUCSALIMO.NIDCARGAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MANIOBRISTASCENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMANIOBRISTASCENT As MANIOBRISTASCENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMANIOBRISTASCENT = CType(Me.Table,MANIOBRISTASCENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTASCENT.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'MANIOBRISTASCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTASCENT.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTASCENT.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'MANIOBRISTASCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTASCENT.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTASCENT.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableMANIOBRISTASCENT.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTASCENT.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableMANIOBRISTASCENT.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MANIOBRISTASCSALRow
        Inherits Global.System.Data.DataRow
        
        Private tableMANIOBRISTASCSAL As MANIOBRISTASCSALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMANIOBRISTASCSAL = CType(Me.Table,MANIOBRISTASCSALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTASCSAL.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'MANIOBRISTASCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTASCSAL.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTASCSAL.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'MANIOBRISTASCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTASCSAL.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTASCSAL.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableMANIOBRISTASCSAL.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTASCSAL.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableMANIOBRISTASCSAL.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EQUIPOSCENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableEQUIPOSCENT As EQUIPOSCENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEQUIPOSCENT = CType(Me.Table,EQUIPOSCENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOSCENT.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'EQUIPOSCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOSCENT.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEQUIPOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOSCENT.NIDEQUIPOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEQUIPOS' de la tabla 'EQUIPOSCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOSCENT.NIDEQUIPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOSCENT.OBSERVACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBSERVACIONES' de la tabla 'EQUIPOSCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOSCENT.OBSERVACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEQUIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOSCENT.NEQUIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEQUIPO' de la tabla 'EQUIPOSCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOSCENT.NEQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOSCENT.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableEQUIPOSCENT.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEQUIPOSNull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOSCENT.NIDEQUIPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEQUIPOSNull()
            Me(Me.tableEQUIPOSCENT.NIDEQUIPOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOSCENT.OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVACIONESNull()
            Me(Me.tableEQUIPOSCENT.OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEQUIPONull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOSCENT.NEQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEQUIPONull()
            Me(Me.tableEQUIPOSCENT.NEQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EQUIPOSCSALRow
        Inherits Global.System.Data.DataRow
        
        Private tableEQUIPOSCSAL As EQUIPOSCSALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEQUIPOSCSAL = CType(Me.Table,EQUIPOSCSALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOSCSAL.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'EQUIPOSCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOSCSAL.CANTIDADColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
