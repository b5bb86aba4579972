Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IMPEXPEMISORRECEPTORRow
        Inherits Global.System.Data.DataRow
        
        Private tableIMPEXPEMISORRECEPTOR As IMPEXPEMISORRECEPTORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHA_SOLICITUDNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.FECHA_SOLICITUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHA_SOLICITUDNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_SOLICITUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPEDIMENTO23Null() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPEDIMENTO23Null()
            Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPEDIMENTO34Null() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPEDIMENTO34Null()
            Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_FECHA_ETANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_FECHA_ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_FECHA_ETANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_FECHA_ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGIMENNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.REGIMENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGIMENNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGIMEN_IMPONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.REGIMEN_IMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGIMEN_IMPONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMEN_IMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_PUERTO_DESCARGANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_PUERTO_DESCARGANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXP_DESTINO_FINALNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXP_DESTINO_FINALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXP_DESTINO_FINALNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DESTINO_FINALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSELLODIGITALNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.SELLODIGITALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSELLODIGITALNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.SELLODIGITALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPORNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPORNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPORNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPORNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIO_INGRESONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIO_INGRESONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHA_EMISIONNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHA_EMISIONNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART23Null() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ART23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART23Null()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ART23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART15Null() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ART15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART15Null()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ART15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART34Null() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ART34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART34Null()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ART34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART10Null() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ART10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART10Null()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ART10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANT_CLASENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.CANT_CLASEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANT_CLASENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.CANT_CLASEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTENIDONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.CONTENIDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTENIDONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.CONTENIDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART34_PEDIMENTONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.ART34_PEDIMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART34_PEDIMENTONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.ART34_PEDIMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGENCIANull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.AGENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGENCIANull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.AGENCIAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DESCMERCANCIARow
        Inherits Global.System.Data.DataRow
        
        Private tableDESCMERCANCIA As DESCMERCANCIADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDESCMERCANCIA = CType(Me.Table,DESCMERCANCIADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCASYNUMEROS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.MARCASYNUMEROSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MARCASYNUMEROS' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.MARCASYNUMEROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPACIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.CAPACIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAPACIDAD' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.CAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SELLOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.SELLOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SELLOS' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.SELLOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESONETOMERC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.PESONETOMERCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESONETOMERC' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.PESONETOMERCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TARACONTENEDOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.TARACONTENEDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TARACONTENEDOR' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.TARACONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESOBRUTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.PESOBRUTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PESOBRUTO' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.PESOBRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.TIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.TIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMO' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.UNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UN' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.UNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.TOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TOTAL' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIOS23() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESCMERCANCIA.FOLIOS23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FOLIOS23' de la tabla 'DESCMERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESCMERCANCIA.FOLIOS23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARCASYNUMEROSNull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.MARCASYNUMEROSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARCASYNUMEROSNull()
            Me(Me.tableDESCMERCANCIA.MARCASYNUMEROSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.CAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPACIDADNull()
            Me(Me.tableDESCMERCANCIA.CAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSELLOSNull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.SELLOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSELLOSNull()
            Me(Me.tableDESCMERCANCIA.SELLOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONETOMERCNull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.PESONETOMERCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONETOMERCNull()
            Me(Me.tableDESCMERCANCIA.PESONETOMERCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARACONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.TARACONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARACONTENEDORNull()
            Me(Me.tableDESCMERCANCIA.TARACONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESOBRUTONull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.PESOBRUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESOBRUTONull()
            Me(Me.tableDESCMERCANCIA.PESOBRUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPONull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.TIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPONull()
            Me(Me.tableDESCMERCANCIA.TIPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableDESCMERCANCIA.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNNull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.UNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNNull()
            Me(Me.tableDESCMERCANCIA.UNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALNull() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.TOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALNull()
            Me(Me.tableDESCMERCANCIA.TOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIOS23Null() As Boolean
            Return Me.IsNull(Me.tableDESCMERCANCIA.FOLIOS23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIOS23Null()
            Me(Me.tableDESCMERCANCIA.FOLIOS23Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SOLMULTIPLEVEHICULO_DUPRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLEVEHICULO_DUP As SOLMULTIPLEVEHICULO_DUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLEVEHICULO_DUP = CType(Me.Table,SOLMULTIPLEVEHICULO_DUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidPadre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.NidPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidPadre' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.NidPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.PtdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioDeposito() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.FolioDepositoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioDeposito' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.FolioDepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Buque' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.VinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vin' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.VinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marca' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO_DUP.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'SOLMULTIPLEVEHICULO_DUP' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO_DUP.ModeloColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
