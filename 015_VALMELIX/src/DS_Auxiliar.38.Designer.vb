Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class REG_EMPRESARow
        Inherits Global.System.Data.DataRow
        
        Private tableREG_EMPRESA As REG_EMPRESADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREG_EMPRESA = CType(Me.Table,REG_EMPRESADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_EMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.ID_EMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_EMPRESA' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.ID_EMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIRECCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.DIRECCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIRECCION' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.DIRECCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIUDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.CIUDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIUDAD' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.CIUDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CP' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPRESENTANTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.REPRESENTANTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REPRESENTANTE' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.REPRESENTANTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMAIL' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PATENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_EMPRESA.PATENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PATENTE' de la tabla 'REG_EMPRESA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_EMPRESA.PATENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_EMPRESANull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.ID_EMPRESAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_EMPRESANull()
            Me(Me.tableREG_EMPRESA.ID_EMPRESAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableREG_EMPRESA.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCNull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCNull()
            Me(Me.tableREG_EMPRESA.RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIRECCIONNull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.DIRECCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIRECCIONNull()
            Me(Me.tableREG_EMPRESA.DIRECCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIUDADNull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.CIUDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIUDADNull()
            Me(Me.tableREG_EMPRESA.CIUDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPNull()
            Me(Me.tableREG_EMPRESA.CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREPRESENTANTENull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.REPRESENTANTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREPRESENTANTENull()
            Me(Me.tableREG_EMPRESA.REPRESENTANTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tableREG_EMPRESA.EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPATENTENull() As Boolean
            Return Me.IsNull(Me.tableREG_EMPRESA.PATENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPATENTENull()
            Me(Me.tableREG_EMPRESA.PATENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetREG_USUARIORows() As REG_USUARIORow()
            If (Me.Table.ChildRelations("FK_REG_EMPRESA_REG_USUARIO") Is Nothing) Then
                Return New REG_USUARIORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_REG_EMPRESA_REG_USUARIO")),REG_USUARIORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class REG_USUARIORow
        Inherits Global.System.Data.DataRow
        
        Private tableREG_USUARIO As REG_USUARIODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREG_USUARIO = CType(Me.Table,REG_USUARIODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_EMPRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_USUARIO.ID_EMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_EMPRESA' de la tabla 'REG_USUARIO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_USUARIO.ID_EMPRESAColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EDO_MERCANCIARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.desc_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desc_mcia' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.desc_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.embalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'embalaje' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.embalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.ptda_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptda_mcia' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.ptda_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.cantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.pesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'peso' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.pesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptda_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.ptda_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptda_cont' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.ptda_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.num_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'num_cont' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.num_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sello() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.selloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sello' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.selloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property capacidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.capacidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'capacidad' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.capacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_edoCuentaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.id_edoCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_edoCuentaNull()
            Me(Me.tableEDO_MERCANCIA.id_edoCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvidNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.vidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvidNull()
            Me(Me.tableEDO_MERCANCIA.vidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isvid_exportacionNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.vid_exportacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setvid_exportacionNull()
            Me(Me.tableEDO_MERCANCIA.vid_exportacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbuqueNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbuqueNull()
            Me(Me.tableEDO_MERCANCIA.buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnombre_buqueNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.nombre_buqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnombre_buqueNull()
            Me(Me.tableEDO_MERCANCIA.nombre_buqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspuertoNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.puertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpuertoNull()
            Me(Me.tableEDO_MERCANCIA.puertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_mciaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.id_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_mciaNull()
            Me(Me.tableEDO_MERCANCIA.id_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnavieraNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.navieraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnavieraNull()
            Me(Me.tableEDO_MERCANCIA.navieraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isag_aduanalNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.ag_aduanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setag_aduanalNull()
            Me(Me.tableEDO_MERCANCIA.ag_aduanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_zarpeNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.f_zarpeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_zarpeNull()
            Me(Me.tableEDO_MERCANCIA.f_zarpeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish_zarpeNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.h_zarpeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth_zarpeNull()
            Me(Me.tableEDO_MERCANCIA.h_zarpeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_entregaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.f_entregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_entregaNull()
            Me(Me.tableEDO_MERCANCIA.f_entregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ish_entregaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.h_entregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seth_entregaNull()
            Me(Me.tableEDO_MERCANCIA.h_entregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmarcaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.marcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmarcaNull()
            Me(Me.tableEDO_MERCANCIA.marcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdesc_mciaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.desc_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdesc_mciaNull()
            Me(Me.tableEDO_MERCANCIA.desc_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsembalajeNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.embalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetembalajeNull()
            Me(Me.tableEDO_MERCANCIA.embalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_mciaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.ptda_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_mciaNull()
            Me(Me.tableEDO_MERCANCIA.ptda_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscantidadNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.cantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcantidadNull()
            Me(Me.tableEDO_MERCANCIA.cantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspesoNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.pesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpesoNull()
            Me(Me.tableEDO_MERCANCIA.pesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isptda_contNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.ptda_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setptda_contNull()
            Me(Me.tableEDO_MERCANCIA.ptda_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_contNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.num_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_contNull()
            Me(Me.tableEDO_MERCANCIA.num_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsselloNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.selloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetselloNull()
            Me(Me.tableEDO_MERCANCIA.selloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tableEDO_MERCANCIA.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapacidadNull() As Boolean
            Return Me.IsNull(Me.tableEDO_MERCANCIA.capacidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapacidadNull()
            Me(Me.tableEDO_MERCANCIA.capacidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDO_SALDORow() As EDO_SALDORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EDO_SALDO_EDO_MERCANCIA")),EDO_SALDORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EDO_SALDO_EDO_MERCANCIA"))
            End Set
        End Property
    End Class
    
End Class
