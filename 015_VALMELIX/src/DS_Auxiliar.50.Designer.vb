Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLUSUARIOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property autorizado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.autorizadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'autorizado' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.autorizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nidcertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLUSUARIOS.nidcertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nidcertificado' de la tabla 'SOLUSUARIOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLUSUARIOS.nidcertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreNull()
            Me(Me.tableSOLUSUARIOS.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapellidoPatNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.apellidoPatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapellidoPatNull()
            Me(Me.tableSOLUSUARIOS.apellidoPatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsapellidoMatNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.apellidoMatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetapellidoMatNull()
            Me(Me.tableSOLUSUARIOS.apellidoMatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspasswordNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpasswordNull()
            Me(Me.tableSOLUSUARIOS.passwordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tableSOLUSUARIOS.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscargoNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.cargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcargoNull()
            Me(Me.tableSOLUSUARIOS.cargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelefonoNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelefonoNull()
            Me(Me.tableSOLUSUARIOS.telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsautorizadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.autorizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetautorizadoNull()
            Me(Me.tableSOLUSUARIOS.autorizadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnidcertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLUSUARIOS.nidcertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnidcertificadoNull()
            Me(Me.tableSOLUSUARIOS.nidcertificadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESCENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTENEDORESCENT As CONTENEDORESCENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTENEDORESCENT = CType(Me.Table,CONTENEDORESCENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPACIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.CAPACIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAPACIDAD' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.CAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.ESTADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADO' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.ESTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAREA' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPRODUCTO' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONTENEDOR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NIDCONTENEDORColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDCONTENEDOR' de la tabla 'CONTENEDORESCENT' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NIDCONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMPRESA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NIDEMPRESAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMPRESA' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NIDEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCENT.NEMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NEMPRESA' de la tabla 'CONTENEDORESCENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCENT.NEMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableCONTENEDORESCENT.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableCONTENEDORESCENT.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableCONTENEDORESCENT.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableCONTENEDORESCENT.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.CAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPACIDADNull()
            Me(Me.tableCONTENEDORESCENT.CAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableCONTENEDORESCENT.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESTADONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.ESTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESTADONull()
            Me(Me.tableCONTENEDORESCENT.ESTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCONTENEDORESCENT.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAREANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAREANull()
            Me(Me.tableCONTENEDORESCENT.NAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPRODUCTONull()
            Me(Me.tableCONTENEDORESCENT.NPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPUERTONull()
            Me(Me.tableCONTENEDORESCENT.NPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableCONTENEDORESCENT.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NIDCONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDCONTENEDORNull()
            Me(Me.tableCONTENEDORESCENT.NIDCONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NIDEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMPRESANull()
            Me(Me.tableCONTENEDORESCENT.NIDEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEMPRESANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORESCENT.NEMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEMPRESANull()
            Me(Me.tableCONTENEDORESCENT.NEMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCONTENEDORESCENTIMORows() As CONTENEDORESCENTIMORow()
            If (Me.Table.ChildRelations("CONTENEDORESCENT_CONTENEDORESCENTIMO") Is Nothing) Then
                Return New CONTENEDORESCENTIMORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CONTENEDORESCENT_CONTENEDORESCENTIMO")),CONTENEDORESCENTIMORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CONTENEDORESCSALRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTENEDORESCSAL As CONTENEDORESCSALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTENEDORESCSAL = CType(Me.Table,CONTENEDORESCSALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPACIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.CAPACIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAPACIDAD' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.CAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.ESTADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADO' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.ESTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORESCSAL.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CONTENEDORESCSAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORESCSAL.CANTIDADColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
