Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPEXPEMISORRECEPTORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPOR' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FOLIO_INGRESO' de la tabla 'IMPEXPEMISORRECEPTOR' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA_EMISION() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_EMISION' de la tabla 'IMPEXPEMISORRECEPTOR' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART23() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART23' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART15() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART15' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART34() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART34' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART10() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART10' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANT_CLASE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.CANT_CLASEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANT_CLASE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.CANT_CLASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENIDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.CONTENIDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTENIDO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.CONTENIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART34_PEDIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART34_PEDIMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART34_PEDIMENTO' de la tabla 'IMPEXPEMISORRECEPTOR' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART34_PEDIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AGENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGENCIA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.AGENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_BUQUENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_CONOCIMIENTO_MARITIMONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_CONOCIMIENTO_MARITIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_CONOCIMIENTO_MARITIMONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CONOCIMIENTO_MARITIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_PUERTO_ORIGENNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_PUERTO_ORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_PUERTO_ORIGENNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PUERTO_ORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_PAIS_ORIGENNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_PAIS_ORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_PAIS_ORIGENNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PAIS_ORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPORTADORNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMPORTADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPORTADORNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORTADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_DIRECCIONNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_DIRECCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_DIRECCIONNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_DIRECCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_CIUDADNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_CIUDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_CIUDADNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CIUDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_RFCNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_RFCNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_REGNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_REGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_REGNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_REGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_VIAJENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_VIAJENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_BUQUENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_NOBOOKINGNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_NOBOOKINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_NOBOOKINGNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_NOBOOKINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_PUERTO_DESTINONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_PUERTO_DESTINONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPORTADORNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXPORTADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPORTADORNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORTADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_DIRECCIONNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_DIRECCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_DIRECCIONNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DIRECCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_CIUDADNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_CIUDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_CIUDADNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CIUDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_RFCNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_RFCNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_FECHA_ETANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_FECHA_ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_FECHA_ETANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_FECHA_ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_REGNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_REGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_REGNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_REGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_VIAJENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_VIAJENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsER_DESDE_REC_FISCANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ER_DESDE_REC_FISCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetER_DESDE_REC_FISCANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ER_DESDE_REC_FISCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsER_HASTA_REC_FISCANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ER_HASTA_REC_FISCAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetER_HASTA_REC_FISCANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ER_HASTA_REC_FISCAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_AUTORIZANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_AUTORIZAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_AUTORIZANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_AUTORIZAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAA_NOMBRENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.AA_NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAA_NOMBRENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.AA_NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPATENTENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.PATENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPATENTENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.PATENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAA_RFCNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.AA_RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAA_RFCNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.AA_RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAA_REPRESENTANTE_LEGALNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.AA_REPRESENTANTE_LEGALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAA_REPRESENTANTE_LEGALNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.AA_REPRESENTANTE_LEGALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMACENNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ALMACENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMACENNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ALMACENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAMONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.TRAMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAMONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.TRAMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFILANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.FILAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFILANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.FILAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLUMNANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.COLUMNAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLUMNANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.COLUMNAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIVELNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.NIVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIVELNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.NIVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIBI_APIVERNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.RECIBI_APIVERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIBI_APIVERNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.RECIBI_APIVERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTREGUE_AADUANALNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ENTREGUE_AADUANALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTREGUE_AADUANALNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ENTREGUE_AADUANALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATOS_VEHICULONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.DATOS_VEHICULOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATOS_VEHICULONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.DATOS_VEHICULOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINEA_TRANSPORTISTANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.LINEA_TRANSPORTISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINEA_TRANSPORTISTANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.LINEA_TRANSPORTISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_CHOFERNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_CHOFERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_CHOFERNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_CHOFERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACASNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.PLACASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACASNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.PLACASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNO_ECONOMICONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.NO_ECONOMICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNO_ECONOMICONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.NO_ECONOMICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNO_LICENCIANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.NO_LICENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNO_LICENCIANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.NO_LICENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_PAIS_DESTINONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_PAIS_DESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_PAIS_DESTINONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PAIS_DESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_CPNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_CPNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_CPNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_CPNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
