Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ACTAPLANEACIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS_EXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.GANCHOS_EXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS_EXPO' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.GANCHOS_EXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TERMINO_FIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TERMINO_FIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TERMINO_FIO' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TERMINO_FIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TERMINO_LINEA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TERMINO_LINEAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TERMINO_LINEA' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TERMINO_LINEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQUIPO_UTILIZAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.EQUIPO_UTILIZARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EQUIPO_UTILIZAR' de la tabla 'ACTAPLANEACION' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.EQUIPO_UTILIZARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEC_TENTA_INI_OP() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FEC_TENTA_INI_OPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEC_TENTA_INI_OP' de la tabla 'ACTAPLANEACION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FEC_TENTA_INI_OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEC_TENTA_FIN_OP() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FEC_TENTA_FIN_OPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEC_TENTA_FIN_OP' de la tabla 'ACTAPLANEACION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FEC_TENTA_FIN_OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIEMPO_OP() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TIEMPO_OPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIEMPO_OP' de la tabla 'ACTAPLANEACION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TIEMPO_OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIEMPO_CIERRE_EXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TIEMPO_CIERRE_EXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIEMPO_CIERRE_EXPO' de la tabla 'ACTAPLANEACION' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TIEMPO_CIERRE_EXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIEMPO_TENTA_ZARPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.TIEMPO_TENTA_ZARPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIEMPO_TENTA_ZARPE' de la tabla 'ACTAPLANEACION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.TIEMPO_TENTA_ZARPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.OBSERVACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBSERVACIONES' de la tabla 'ACTAPLANEACION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.OBSERVACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_API_OPERACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FIRMA_API_OPERACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FIRMA_API_OPERACIONES' de la tabla 'ACTAPLANEACION"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FIRMA_API_OPERACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_RECINTO_FISCALIZADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FIRMA_RECINTO_FISCALIZADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FIRMA_RECINTO_FISCALIZADO' de la tabla 'ACTAPLANEACI"& _ 
                            "ON' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FIRMA_RECINTO_FISCALIZADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_AGENCIA_NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FIRMA_AGENCIA_NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FIRMA_AGENCIA_NAVIERA' de la tabla 'ACTAPLANEACION' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FIRMA_AGENCIA_NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_MANIOBRISTAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FIRMA_MANIOBRISTASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FIRMA_MANIOBRISTAS' de la tabla 'ACTAPLANEACION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FIRMA_MANIOBRISTASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_AGENTES_ADUANALES() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FIRMA_AGENTES_ADUANALESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FIRMA_AGENTES_ADUANALES' de la tabla 'ACTAPLANEACION"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FIRMA_AGENTES_ADUANALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEC_ELABORACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.FEC_ELABORACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEC_ELABORACION' de la tabla 'ACTAPLANEACION' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.FEC_ELABORACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PASAJEROS() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION.PASAJEROSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PASAJEROS' de la tabla 'ACTAPLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION.PASAJEROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableACTAPLANEACION.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableACTAPLANEACION.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONSIGNATARIANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.CONSIGNATARIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONSIGNATARIANull()
            Me(Me.tableACTAPLANEACION.CONSIGNATARIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGENTE_ADUANALNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.AGENTE_ADUANALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGENTE_ADUANALNull()
            Me(Me.tableACTAPLANEACION.AGENTE_ADUANALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANIOBRISTANull()
            Me(Me.tableACTAPLANEACION.MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLIENTENull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.CLIENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLIENTENull()
            Me(Me.tableACTAPLANEACION.CLIENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLE_PROPUESTONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.MUELLE_PROPUESTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLE_PROPUESTONull()
            Me(Me.tableACTAPLANEACION.MUELLE_PROPUESTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROD_IMPOEXPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.PROD_IMPOEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROD_IMPOEXPONull()
            Me(Me.tableACTAPLANEACION.PROD_IMPOEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPORC_CAMIONESNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.PORC_CAMIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPORC_CAMIONESNull()
            Me(Me.tableACTAPLANEACION.PORC_CAMIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPORC_FFCCNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.PORC_FFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPORC_FFCCNull()
            Me(Me.tableACTAPLANEACION.PORC_FFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONS_IMPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TONS_IMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONS_IMPONull()
            Me(Me.tableACTAPLANEACION.TONS_IMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONS_EXPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TONS_EXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONS_EXPONull()
            Me(Me.tableACTAPLANEACION.TONS_EXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONT_IMPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.CONT_IMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONT_IMPONull()
            Me(Me.tableACTAPLANEACION.CONT_IMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONT_EXPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.CONT_EXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONT_EXPONull()
            Me(Me.tableACTAPLANEACION.CONT_EXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROD_MINIMANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.PROD_MINIMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROD_MINIMANull()
            Me(Me.tableACTAPLANEACION.PROD_MINIMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_LLENO_20Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.IMPO_LLENO_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_LLENO_20Null()
            Me(Me.tableACTAPLANEACION.IMPO_LLENO_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_LLENO_40Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.IMPO_LLENO_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_LLENO_40Null()
            Me(Me.tableACTAPLANEACION.IMPO_LLENO_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_VACIO_20Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.IMPO_VACIO_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_VACIO_20Null()
            Me(Me.tableACTAPLANEACION.IMPO_VACIO_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_VACIO_40Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.IMPO_VACIO_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_VACIO_40Null()
            Me(Me.tableACTAPLANEACION.IMPO_VACIO_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPO_LLENO_20Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.EXPO_LLENO_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPO_LLENO_20Null()
            Me(Me.tableACTAPLANEACION.EXPO_LLENO_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPO_LLENO_40Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.EXPO_LLENO_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPO_LLENO_40Null()
            Me(Me.tableACTAPLANEACION.EXPO_LLENO_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPO_VACIO_20Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.EXPO_VACIO_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPO_VACIO_20Null()
            Me(Me.tableACTAPLANEACION.EXPO_VACIO_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPO_VACIO_40Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.EXPO_VACIO_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPO_VACIO_40Null()
            Me(Me.tableACTAPLANEACION.EXPO_VACIO_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANS_LLENO_20Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TRANS_LLENO_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANS_LLENO_20Null()
            Me(Me.tableACTAPLANEACION.TRANS_LLENO_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANS_LLENO_40Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TRANS_LLENO_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANS_LLENO_40Null()
            Me(Me.tableACTAPLANEACION.TRANS_LLENO_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANS_VACIO_20Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TRANS_VACIO_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANS_VACIO_20Null()
            Me(Me.tableACTAPLANEACION.TRANS_VACIO_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANS_VACIO_40Null() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TRANS_VACIO_40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANS_VACIO_40Null()
            Me(Me.tableACTAPLANEACION.TRANS_VACIO_40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOS_IMPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.GANCHOS_IMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOS_IMPONull()
            Me(Me.tableACTAPLANEACION.GANCHOS_IMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOS_EXPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.GANCHOS_EXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOS_EXPONull()
            Me(Me.tableACTAPLANEACION.GANCHOS_EXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERMINO_FIONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TERMINO_FIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMINO_FIONull()
            Me(Me.tableACTAPLANEACION.TERMINO_FIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERMINO_LINEANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TERMINO_LINEAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMINO_LINEANull()
            Me(Me.tableACTAPLANEACION.TERMINO_LINEAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQUIPO_UTILIZARNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.EQUIPO_UTILIZARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQUIPO_UTILIZARNull()
            Me(Me.tableACTAPLANEACION.EQUIPO_UTILIZARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEC_TENTA_INI_OPNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FEC_TENTA_INI_OPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEC_TENTA_INI_OPNull()
            Me(Me.tableACTAPLANEACION.FEC_TENTA_INI_OPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEC_TENTA_FIN_OPNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FEC_TENTA_FIN_OPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEC_TENTA_FIN_OPNull()
            Me(Me.tableACTAPLANEACION.FEC_TENTA_FIN_OPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIEMPO_OPNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TIEMPO_OPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIEMPO_OPNull()
            Me(Me.tableACTAPLANEACION.TIEMPO_OPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIEMPO_CIERRE_EXPONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TIEMPO_CIERRE_EXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIEMPO_CIERRE_EXPONull()
            Me(Me.tableACTAPLANEACION.TIEMPO_CIERRE_EXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
