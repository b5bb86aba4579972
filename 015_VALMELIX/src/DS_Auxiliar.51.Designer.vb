Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONTENEDORESCSALRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAREA' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONTENEDOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NIDCONTENEDORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCONTENEDOR' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NIDCONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableCONTENEDORESCSAL.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableCONTENEDORESCSAL.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableCONTENEDORESCSAL.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableCONTENEDORESCSAL.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.CAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPACIDADNull()
            Me(Me.tableCONTENEDORESCSAL.CAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableCONTENEDORESCSAL.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.ESTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADONull()
            Me(Me.tableCONTENEDORESCSAL.ESTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCONTENEDORESCSAL.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAREANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAREANull()
            Me(Me.tableCONTENEDORESCSAL.NAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPRODUCTONull()
            Me(Me.tableCONTENEDORESCSAL.NPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableCONTENEDORESCSAL.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableCONTENEDORESCSAL.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NIDCONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCONTENEDORNull()
            Me(Me.tableCONTENEDORESCSAL.NIDCONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableCONTENEDORESCSAL.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSAL.NEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMPRESANull()
            Me(Me.tableCONTENEDORESCSAL.NEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCONTENEDORESCSALIMORows() As CONTENEDORESCSALIMORow()
            If (Me.Table.ChildRelations("CONTENEDORESCSAL_CONTENEDORESCSALIMO") Is Nothing) Then
                Return New CONTENEDORESCSALIMORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CONTENEDORESCSAL_CONTENEDORESCSALIMO")),CONTENEDORESCSALIMORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESCSALIMORow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTENEDORESCSALIMO As CONTENEDORESCSALIMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTENEDORESCSALIMO = CType(Me.Table,CONTENEDORESCSALIMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSALIMO.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CONTENEDORESCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSALIMO.NIDIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSALIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CONTENEDORESCSALIMO' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSALIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSALIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CONTENEDORESCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSALIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSALIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CONTENEDORESCSALIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSALIMO.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONTENEDOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSALIMO.NIDCONTENEDORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCONTENEDOR' de la tabla 'CONTENEDORESCSALIMO' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSALIMO.NIDCONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENEDORESCSALRow() As CONTENEDORESCSALRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CONTENEDORESCSAL_CONTENEDORESCSALIMO")),CONTENEDORESCSALRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CONTENEDORESCSAL_CONTENEDORESCSALIMO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSALIMO.NIDIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCONTENEDORESCSALIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSALIMO.NIDIMODIVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCONTENEDORESCSALIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSALIMO.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCONTENEDORESCSALIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSALIMO.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCONTENEDORESCSALIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCSALIMO.NIDCONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCONTENEDORNull()
            Me(Me.tableCONTENEDORESCSALIMO.NIDCONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESCENTIMORow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTENEDORESCENTIMO As CONTENEDORESCENTIMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTENEDORESCENTIMO = CType(Me.Table,CONTENEDORESCENTIMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENTIMO.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CONTENEDORESCENTIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENTIMO.NIDIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENTIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CONTENEDORESCENTIMO' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENTIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENTIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CONTENEDORESCENTIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENTIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENTIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CONTENEDORESCENTIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENTIMO.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONTENEDOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENTIMO.NIDCONTENEDORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCONTENEDOR' de la tabla 'CONTENEDORESCENTIMO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENTIMO.NIDCONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENEDORESCENTRow() As CONTENEDORESCENTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CONTENEDORESCENT_CONTENEDORESCENTIMO")),CONTENEDORESCENTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CONTENEDORESCENT_CONTENEDORESCENTIMO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENTIMO.NIDIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCONTENEDORESCENTIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENTIMO.NIDIMODIVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCONTENEDORESCENTIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENTIMO.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCONTENEDORESCENTIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENTIMO.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCONTENEDORESCENTIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENTIMO.NIDCONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCONTENEDORNull()
            Me(Me.tableCONTENEDORESCENTIMO.NIDCONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CARGASUCENTIMORow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUCENTIMO As CARGASUCENTIMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUCENTIMO = CType(Me.Table,CARGASUCENTIMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENTIMO.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'CARGASUCENTIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENTIMO.NIDIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENTIMO.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'CARGASUCENTIMO' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENTIMO.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENTIMO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CARGASUCENTIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENTIMO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
