Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VEHICULOSEXPORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSEXPO.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'VEHICULOSEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSEXPO.NPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSEXPO.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'VEHICULOSEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSEXPO.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSEXPO.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'VEHICULOSEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSEXPO.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSEXPO.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'VEHICULOSEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSEXPO.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableVEHICULOSEXPO.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableVEHICULOSEXPO.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableVEHICULOSEXPO.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDMARCANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NIDMARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDMARCANull()
            Me(Me.tableVEHICULOSEXPO.NIDMARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDMODELONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NIDMODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDMODELONull()
            Me(Me.tableVEHICULOSEXPO.NIDMODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableVEHICULOSEXPO.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableVEHICULOSEXPO.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableVEHICULOSEXPO.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAREANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAREANull()
            Me(Me.tableVEHICULOSEXPO.NAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMARCANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NMARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMARCANull()
            Me(Me.tableVEHICULOSEXPO.NMARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMODELONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NMODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMODELONull()
            Me(Me.tableVEHICULOSEXPO.NMODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPRODUCTONull()
            Me(Me.tableVEHICULOSEXPO.NPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableVEHICULOSEXPO.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableVEHICULOSEXPO.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSEXPO.NEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMPRESANull()
            Me(Me.tableVEHICULOSEXPO.NEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VEHICULOSIMPORow
        Inherits Global.System.Data.DataRow
        
        Private tableVEHICULOSIMPO As VEHICULOSIMPODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVEHICULOSIMPO = CType(Me.Table,VEHICULOSIMPODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDMARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NIDMARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDMARCA' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NIDMARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDMODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NIDMODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDMODELO' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NIDMODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAREA' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NMARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NMARCA' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NMARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NMODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NMODELO' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NMODELOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOSIMPO.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'VEHICULOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOSIMPO.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableVEHICULOSIMPO.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableVEHICULOSIMPO.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableVEHICULOSIMPO.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDMARCANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NIDMARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDMARCANull()
            Me(Me.tableVEHICULOSIMPO.NIDMARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDMODELONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NIDMODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDMODELONull()
            Me(Me.tableVEHICULOSIMPO.NIDMODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableVEHICULOSIMPO.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableVEHICULOSIMPO.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableVEHICULOSIMPO.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAREANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAREANull()
            Me(Me.tableVEHICULOSIMPO.NAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMARCANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NMARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMARCANull()
            Me(Me.tableVEHICULOSIMPO.NMARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMODELONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NMODELOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMODELONull()
            Me(Me.tableVEHICULOSIMPO.NMODELOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPRODUCTONull()
            Me(Me.tableVEHICULOSIMPO.NPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableVEHICULOSIMPO.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableVEHICULOSIMPO.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOSIMPO.NEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMPRESANull()
            Me(Me.tableVEHICULOSIMPO.NEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CARGASUEXPORow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASUEXPO As CARGASUEXPODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASUEXPO = CType(Me.Table,CARGASUEXPODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASUEXPO.NIDEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMBALAJE' de la tabla 'CARGASUEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASUEXPO.NIDEMBALAJEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
