Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LIBERACIONESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCA' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_MCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.DESC_MCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_MCIA' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.DESC_MCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.DESC_EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_EMBALAJE' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.DESC_EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXISTENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.EXISTENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXISTENCIA' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.EXISTENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXISTENCIA_PESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.EXISTENCIA_PESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXISTENCIA_PESO' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.EXISTENCIA_PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.FOLIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FOLIO' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.FOLIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.NOM_PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOM_PUERTO' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.NOM_PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGIMEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.REGIMENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGIMEN' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.REGIMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_CONT() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.NUM_CONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NUM_CONT' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.NUM_CONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIBERACIONES.EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBALAJE' de la tabla 'LIBERACIONES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIBERACIONES.EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableLIBERACIONES.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.TIPO_MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MANIOBRANull()
            Me(Me.tableLIBERACIONES.TIPO_MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTONull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTONull()
            Me(Me.tableLIBERACIONES.PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_MCIANull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.ID_MCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_MCIANull()
            Me(Me.tableLIBERACIONES.ID_MCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTDA_MCIANull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.PTDA_MCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTDA_MCIANull()
            Me(Me.tableLIBERACIONES.PTDA_MCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableLIBERACIONES.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableLIBERACIONES.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MERCANCIANull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.TIPO_MERCANCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MERCANCIANull()
            Me(Me.tableLIBERACIONES.TIPO_MERCANCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCANull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.MARCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCANull()
            Me(Me.tableLIBERACIONES.MARCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_MCIANull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.DESC_MCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_MCIANull()
            Me(Me.tableLIBERACIONES.DESC_MCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_EMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.DESC_EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_EMBALAJENull()
            Me(Me.tableLIBERACIONES.DESC_EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXISTENCIANull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.EXISTENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXISTENCIANull()
            Me(Me.tableLIBERACIONES.EXISTENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXISTENCIA_PESONull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.EXISTENCIA_PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXISTENCIA_PESONull()
            Me(Me.tableLIBERACIONES.EXISTENCIA_PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIONull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.FOLIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIONull()
            Me(Me.tableLIBERACIONES.FOLIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_PUERTONull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.NOM_PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_PUERTONull()
            Me(Me.tableLIBERACIONES.NOM_PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGIMENNull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.REGIMENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGIMENNull()
            Me(Me.tableLIBERACIONES.REGIMENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_CONTNull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.NUM_CONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_CONTNull()
            Me(Me.tableLIBERACIONES.NUM_CONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableLIBERACIONES.EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBALAJENull()
            Me(Me.tableLIBERACIONES.EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SOLICITUD_ENTRADARow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLICITUD_ENTRADA As SOLICITUD_ENTRADADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLICITUD_ENTRADA = CType(Me.Table,SOLICITUD_ENTRADADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO_ENTRADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.FOLIO_ENTRADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FOLIO_ENTRADA' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.FOLIO_ENTRADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FENTRADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.FENTRADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FENTRADA' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.FENTRADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTICULO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.ARTICULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ARTICULO' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.ARTICULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGIMEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.REGIMENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGIMEN' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.REGIMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PATENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.PATENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PATENTE' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.PATENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESTADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.ESTADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESTADO' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.ESTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'STATUS' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.NBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NBUQUE' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.NBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.NPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NPUERTO' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.NPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FSOLICITUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.FSOLICITUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FSOLICITUD' de la tabla 'SOLICITUD_ENTRADA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.FSOLICITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAFICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.TRAFICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRAFICO' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.TRAFICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.FETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETA' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.FETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOOKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.BOOKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BOOKING' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.BOOKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.CLIENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLIENTE' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.CLIENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIRECCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.DIRECCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIRECCION' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.DIRECCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIUDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLICITUD_ENTRADA.CIUDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIUDAD' de la tabla 'SOLICITUD_ENTRADA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLICITUD_ENTRADA.CIUDADColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
