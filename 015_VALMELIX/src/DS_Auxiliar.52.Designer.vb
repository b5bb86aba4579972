Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CARGASUCENTIMORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENTIMO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'CARGASUCENTIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENTIMO.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENTIMO.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUCENTIMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENTIMO.NIDCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGASUCENTRow() As CARGASUCENTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CARGASUCENT_CARGASUCENTIMO")),CARGASUCENTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CARGASUCENT_CARGASUCENTIMO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENTIMO.NIDIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableCARGASUCENTIMO.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENTIMO.NIDIMODIVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableCARGASUCENTIMO.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENTIMO.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCARGASUCENTIMO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENTIMO.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableCARGASUCENTIMO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCARGANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENTIMO.NIDCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCARGANull()
            Me(Me.tableCARGASUCENTIMO.NIDCARGAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUCENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUCENT As CARGASUCENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUCENT = CType(Me.Table,CARGASUCENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NIDEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMBALAJE' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NIDEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAREA' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMBALAJE' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCARGA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NIDCARGAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCARGA' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NIDCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCENT.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'CARGASUCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCENT.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableCARGASUCENT.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NIDEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMBALAJENull()
            Me(Me.tableCARGASUCENT.NIDEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableCARGASUCENT.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableCARGASUCENT.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCARGASUCENT.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableCARGASUCENT.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableCARGASUCENT.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAREANull()
            Me(Me.tableCARGASUCENT.NAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMBALAJENull()
            Me(Me.tableCARGASUCENT.NEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPRODUCTONull()
            Me(Me.tableCARGASUCENT.NPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableCARGASUCENT.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableCARGASUCENT.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCARGANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NIDCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCARGANull()
            Me(Me.tableCARGASUCENT.NIDCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableCARGASUCENT.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCARGASUCENT.NEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMPRESANull()
            Me(Me.tableCARGASUCENT.NEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCARGASUCENTIMORows() As CARGASUCENTIMORow()
            If (Me.Table.ChildRelations("CARGASUCENT_CARGASUCENTIMO") Is Nothing) Then
                Return New CARGASUCENTIMORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CARGASUCENT_CARGASUCENTIMO")),CARGASUCENTIMORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CARGASUCSALRow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUCSAL As CARGASUCSALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUCSAL = CType(Me.Table,CARGASUCSALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NIDEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMBALAJE' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NIDEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAREA' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMBALAJE' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUCSAL.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'CARGASUCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUCSAL.NPRODUCTOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
