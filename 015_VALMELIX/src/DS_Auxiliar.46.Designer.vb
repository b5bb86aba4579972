Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PLANEACIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCTALMACENNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.PCTALMACENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCTALMACENNull()
            Me(Me.tablePLANEACION.PCTALMACENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDAD_CAMIONNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.CANTIDAD_CAMIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDAD_CAMIONNull()
            Me(Me.tablePLANEACION.CANTIDAD_CAMIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDAD_FFCCNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.CANTIDAD_FFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDAD_FFCCNull()
            Me(Me.tablePLANEACION.CANTIDAD_FFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOCUMENTO_CODIGONull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.DOCUMENTO_CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOCUMENTO_CODIGONull()
            Me(Me.tablePLANEACION.DOCUMENTO_CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOCUMENTO_USUARIONull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.DOCUMENTO_USUARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOCUMENTO_USUARIONull()
            Me(Me.tablePLANEACION.DOCUMENTO_USUARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOCUMENTO_FECHANull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.DOCUMENTO_FECHAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOCUMENTO_FECHANull()
            Me(Me.tablePLANEACION.DOCUMENTO_FECHAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVACIONESNull()
            Me(Me.tablePLANEACION.OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_TOTAL_GANCHOSNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_TOTAL_GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_TOTAL_GANCHOSNull()
            Me(Me.tablePLANEACION.IMPO_TOTAL_GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_TOTAL_TONELADASNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_TOTAL_TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_TOTAL_TONELADASNull()
            Me(Me.tablePLANEACION.IMPO_TOTAL_TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_PCT_CAMIONNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_PCT_CAMIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_PCT_CAMIONNull()
            Me(Me.tablePLANEACION.IMPO_PCT_CAMIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_PCT_FFCCNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_PCT_FFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_PCT_FFCCNull()
            Me(Me.tablePLANEACION.IMPO_PCT_FFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_PCT_ALMACENNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_PCT_ALMACENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_PCT_ALMACENNull()
            Me(Me.tablePLANEACION.IMPO_PCT_ALMACENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_CANTIDAD_CAMIONNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_CANTIDAD_CAMIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_CANTIDAD_CAMIONNull()
            Me(Me.tablePLANEACION.IMPO_CANTIDAD_CAMIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_CANTIDAD_FFCCNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_CANTIDAD_FFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_CANTIDAD_FFCCNull()
            Me(Me.tablePLANEACION.IMPO_CANTIDAD_FFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_OBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_OBSERVACIONESNull()
            Me(Me.tablePLANEACION.IMPO_OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_FINICIOOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_FINICIOOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_FINICIOOPERACIONNull()
            Me(Me.tablePLANEACION.IMPO_FINICIOOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_FFINOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.IMPO_FFINOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_FFINOPERACIONNull()
            Me(Me.tablePLANEACION.IMPO_FFINOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ACTAPLANEACIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableACTAPLANEACION As ACTAPLANEACIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableACTAPLANEACION = CType(Me.Table,ACTAPLANEACIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'ACTAPLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'ACTAPLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONSIGNATARIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.CONSIGNATARIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONSIGNATARIA' de la tabla 'ACTAPLANEACION' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.CONSIGNATARIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGENTE_ADUANAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.AGENTE_ADUANALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGENTE_ADUANAL' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.AGENTE_ADUANALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRISTA' de la tabla 'ACTAPLANEACION' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.CLIENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLIENTE' de la tabla 'ACTAPLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.CLIENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE_PROPUESTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.MUELLE_PROPUESTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE_PROPUESTO' de la tabla 'ACTAPLANEACION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.MUELLE_PROPUESTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROD_IMPOEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.PROD_IMPOEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PROD_IMPOEXPO' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.PROD_IMPOEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PORC_CAMIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.PORC_CAMIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PORC_CAMIONES' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.PORC_CAMIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PORC_FFCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.PORC_FFCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PORC_FFCC' de la tabla 'ACTAPLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.PORC_FFCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONS_IMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TONS_IMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONS_IMPO' de la tabla 'ACTAPLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TONS_IMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONS_EXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TONS_EXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONS_EXPO' de la tabla 'ACTAPLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TONS_EXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONT_IMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.CONT_IMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONT_IMPO' de la tabla 'ACTAPLANEACION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.CONT_IMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONT_EXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.CONT_EXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONT_EXPO' de la tabla 'ACTAPLANEACION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.CONT_EXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROD_MINIMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.PROD_MINIMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PROD_MINIMA' de la tabla 'ACTAPLANEACION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.PROD_MINIMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_LLENO_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.IMPO_LLENO_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_LLENO_20' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.IMPO_LLENO_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_LLENO_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.IMPO_LLENO_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_LLENO_40' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.IMPO_LLENO_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_VACIO_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.IMPO_VACIO_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_VACIO_20' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.IMPO_VACIO_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_VACIO_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.IMPO_VACIO_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_VACIO_40' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.IMPO_VACIO_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPO_LLENO_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.EXPO_LLENO_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPO_LLENO_20' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.EXPO_LLENO_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPO_LLENO_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.EXPO_LLENO_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPO_LLENO_40' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.EXPO_LLENO_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPO_VACIO_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.EXPO_VACIO_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPO_VACIO_20' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.EXPO_VACIO_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPO_VACIO_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.EXPO_VACIO_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPO_VACIO_40' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.EXPO_VACIO_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANS_LLENO_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TRANS_LLENO_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANS_LLENO_20' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TRANS_LLENO_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANS_LLENO_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TRANS_LLENO_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANS_LLENO_40' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TRANS_LLENO_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANS_VACIO_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TRANS_VACIO_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANS_VACIO_20' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TRANS_VACIO_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANS_VACIO_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TRANS_VACIO_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANS_VACIO_40' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TRANS_VACIO_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS_IMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.GANCHOS_IMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS_IMPO' de la tabla 'ACTAPLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.GANCHOS_IMPOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
