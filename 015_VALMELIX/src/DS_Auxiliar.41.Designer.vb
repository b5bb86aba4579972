Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CARGASUEXPORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAREA' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMBALAJE' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NIDCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableCARGASUEXPO.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NIDEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMBALAJENull()
            Me(Me.tableCARGASUEXPO.NIDEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableCARGASUEXPO.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableCARGASUEXPO.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCARGASUEXPO.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableCARGASUEXPO.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableCARGASUEXPO.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAREANull()
            Me(Me.tableCARGASUEXPO.NAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMBALAJENull()
            Me(Me.tableCARGASUEXPO.NEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPRODUCTONull()
            Me(Me.tableCARGASUEXPO.NPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableCARGASUEXPO.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableCARGASUEXPO.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCARGANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NIDCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCARGANull()
            Me(Me.tableCARGASUEXPO.NIDCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableCARGASUEXPO.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUEXPO.NEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMPRESANull()
            Me(Me.tableCARGASUEXPO.NEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCARGASUEXPOIMORows() As CARGASUEXPOIMORow()
            If (Me.Table.ChildRelations("CARGASU_CARGASUIMO") Is Nothing) Then
                Return New CARGASUEXPOIMORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CARGASU_CARGASUIMO")),CARGASUEXPOIMORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CARGASUIMPORow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUIMPO As CARGASUIMPODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUIMPO = CType(Me.Table,CARGASUIMPODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NIDEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMBALAJE' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NIDEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAREA' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMBALAJE' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NIDCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUIMPO.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'CARGASUIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUIMPO.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPO.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableCARGASUIMPO.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPO.NIDEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMBALAJENull()
            Me(Me.tableCARGASUIMPO.NIDEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPO.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableCARGASUIMPO.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPO.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableCARGASUIMPO.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPO.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCARGASUIMPO.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPO.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableCARGASUIMPO.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUIMPO.PESOColumn)
        End Function
        
    End Class
    
End Class
