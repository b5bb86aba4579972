Partial Public Class DS_AuxDoctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBO_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.MANGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANGA' de la tabla 'AVISOARRIBO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.MANGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_ETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.F_ETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_ETA' de la tabla 'AVISOARRIBO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.F_ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_ETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.F_ETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_ETF' de la tabla 'AVISOARRIBO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.F_ETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.PAISORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISORIGEN' de la tabla 'AVISOARRIBO_IMPRESION' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.PAISORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.PAISDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISDESTINO' de la tabla 'AVISOARRIBO_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.PAISDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTOORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.PUERTOORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTOORIGEN' de la tabla 'AVISOARRIBO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.PUERTOORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTODESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.PUERTODESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTODESTINO' de la tabla 'AVISOARRIBO_IMPRESION' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.PUERTODESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTEAFACTURAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.CTEAFACTURARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTEAFACTURAR' de la tabla 'AVISOARRIBO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.CTEAFACTURARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGAIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGAIMPO' de la tabla 'AVISOARRIBO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGAEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGAEXPO' de la tabla 'AVISOARRIBO_IMPRESION' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGAIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGAIMPO' de la tabla 'AVISOARRIBO_IMPRESION' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGAEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGAEXPO' de la tabla 'AVISOARRIBO_IMPRESION' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADAIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADAIMPO' de la tabla 'AVISOARRIBO_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADAEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADAEXPO' de la tabla 'AVISOARRIBO_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESGPREVIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.DESGPREVIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESGPREVIMPO' de la tabla 'AVISOARRIBO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.DESGPREVIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGPREVEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.CARGPREVEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CARGPREVEXPO' de la tabla 'AVISOARRIBO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.CARGPREVEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMSI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.MMSIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MMSI' de la tabla 'AVISOARRIBO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.MMSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REMOLCADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.REMOLCADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REMOLCADOR' de la tabla 'AVISOARRIBO_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.REMOLCADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PILOTOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.PILOTOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PILOTOS' de la tabla 'AVISOARRIBO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.PILOTOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGACABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGACABENT' de la tabla 'AVISOARRIBO_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGACABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGACABSAL' de la tabla 'AVISOARRIBO_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGACABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGACABENT' de la tabla 'AVISOARRIBO_IMPRESION' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGACABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGACABSAL' de la tabla 'AVISOARRIBO_IMPRESION' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADACABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADACABENT' de la tabla 'AVISOARRIBO_IMPRESION' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADACABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADACABSAL' de la tabla 'AVISOARRIBO_IMPRESION' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESGPREVCABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.DESGPREVCABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESGPREVCABENT' de la tabla 'AVISOARRIBO_IMPRESION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.DESGPREVCABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGPREVCABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.CARGPREVCABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CARGPREVCABSAL' de la tabla 'AVISOARRIBO_IMPRESION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.CARGPREVCABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.OBSERVACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBSERVACIONES' de la tabla 'AVISOARRIBO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.OBSERVACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_IMPRESION.FIRMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FIRMA' de la tabla 'AVISOARRIBO_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_IMPRESION.FIRMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHA_CREACIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.FECHA_CREACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHA_CREACIONNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.FECHA_CREACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMISORNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.EMISORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMISORNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.EMISORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIAJENull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIAJENull()
            Me(Me.tableAVISOARRIBO_IMPRESION.VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDBUQUENull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.IDBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDBUQUENull()
            Me(Me.tableAVISOARRIBO_IMPRESION.IDBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableAVISOARRIBO_IMPRESION.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANDERANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.BANDERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANDERANull()
            Me(Me.tableAVISOARRIBO_IMPRESION.BANDERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRBNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TRBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRBNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TRBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRNNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRNNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TRNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableAVISOARRIBO_IMPRESION.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLETRADELLAMADANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.LETRADELLAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLETRADELLAMADANull()
            Me(Me.tableAVISOARRIBO_IMPRESION.LETRADELLAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANGANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.MANGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANGANull()
            Me(Me.tableAVISOARRIBO_IMPRESION.MANGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_ETANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.F_ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_ETANull()
            Me(Me.tableAVISOARRIBO_IMPRESION.F_ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_ETFNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.F_ETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_ETFNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.F_ETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISORIGENNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.PAISORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISORIGENNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.PAISORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISDESTINONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.PAISDESTINOColumn)
        End Function
        
    End Class
    
End Class
