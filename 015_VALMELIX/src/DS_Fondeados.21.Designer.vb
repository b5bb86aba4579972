Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDESG_MCIARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_MCIANull()
            Me(Me.tableSELDESG_MCIA.DESC_MCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_EMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.DESC_EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_EMBALAJENull()
            Me(Me.tableSELDESG_MCIA.DESC_EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFZARPENull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.FZARPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFZARPENull()
            Me(Me.tableSELDESG_MCIA.FZARPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.SUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALNull()
            Me(Me.tableSELDESG_MCIA.SUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCUENTONull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.DESCUENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCUENTONull()
            Me(Me.tableSELDESG_MCIA.DESCUENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableSELDESG_MCIA.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINTERESNull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.INTERESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINTERESNull()
            Me(Me.tableSELDESG_MCIA.INTERESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIONull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.FOLIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIONull()
            Me(Me.tableSELDESG_MCIA.FOLIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHANull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.FECHAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHANull()
            Me(Me.tableSELDESG_MCIA.FECHAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tableSELDESG_MCIA.TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALNull()
            Me(Me.tableSELDESG_MCIA.TOTALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SEL_ALMACENAJERow
        Inherits Global.System.Data.DataRow
        
        Private tableSEL_ALMACENAJE As SEL_ALMACENAJEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSEL_ALMACENAJE = CType(Me.Table,SEL_ALMACENAJEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.TIPOMANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOMANIOBRA' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.TIPOMANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.IDMCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDMCIA' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.IDMCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTDAMCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.PTDAMCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PTDAMCIA' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.PTDAMCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESO' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOALMACENAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.TIPOALMACENAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOALMACENAJE' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.TIPOALMACENAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUMINOSO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.VOLUMINOSOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VOLUMINOSO' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.VOLUMINOSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PELIGROSIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.PELIGROSIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PELIGROSIDAD' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.PELIGROSIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENEDOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.CONTENEDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTENEDOR' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.CONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTCAPACIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.CONTCAPACIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTCAPACIDAD' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.CONTCAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTLLENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.CONTLLENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTLLENO' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.CONTLLENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFINTOLERANCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.FFINTOLERANCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFINTOLERANCIA' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.FFINTOLERANCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMACENAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.ALMACENAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMACENAJE' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.ALMACENAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMTAR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.ALMTAR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMTAR1' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.ALMTAR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.ALMTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMTAR2' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.ALMTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMTAR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.ALMTAR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMTAR3' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.ALMTAR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMDIAS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.ALMDIAS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMDIAS1' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.ALMDIAS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMDIAS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.ALMDIAS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMDIAS2' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.ALMDIAS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMDIAS3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.ALMDIAS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMDIAS3' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.ALMDIAS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCUENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.DESCUENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCUENTO' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.DESCUENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.NOMPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMPUERTO' de la tabla 'SEL_ALMACENAJE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.NOMPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMTIPOALMACENAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_ALMACENAJE.NOMTIPOALMACENAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMTIPOALMACENAJE' de la tabla 'SEL_ALMACENAJE' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_ALMACENAJE.NOMTIPOALMACENAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableSEL_ALMACENAJE.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOMANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.TIPOMANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOMANIOBRANull()
            Me(Me.tableSEL_ALMACENAJE.TIPOMANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTONull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTONull()
            Me(Me.tableSEL_ALMACENAJE.PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMCIANull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.IDMCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMCIANull()
            Me(Me.tableSEL_ALMACENAJE.IDMCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTDAMCIANull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.PTDAMCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTDAMCIANull()
            Me(Me.tableSEL_ALMACENAJE.PTDAMCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableSEL_ALMACENAJE.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableSEL_ALMACENAJE.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOALMACENAJENull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.TIPOALMACENAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOALMACENAJENull()
            Me(Me.tableSEL_ALMACENAJE.TIPOALMACENAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOLUMINOSONull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.VOLUMINOSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOLUMINOSONull()
            Me(Me.tableSEL_ALMACENAJE.VOLUMINOSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPELIGROSIDADNull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.PELIGROSIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPELIGROSIDADNull()
            Me(Me.tableSEL_ALMACENAJE.PELIGROSIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.CONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTENEDORNull()
            Me(Me.tableSEL_ALMACENAJE.CONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.CONTCAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTCAPACIDADNull()
            Me(Me.tableSEL_ALMACENAJE.CONTCAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTLLENONull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.CONTLLENOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTLLENONull()
            Me(Me.tableSEL_ALMACENAJE.CONTLLENOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFINTOLERANCIANull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.FFINTOLERANCIAColumn)
        End Function
        
    End Class
    
End Class
