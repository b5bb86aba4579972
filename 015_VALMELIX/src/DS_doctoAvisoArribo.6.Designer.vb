Option Strict Off
Option Explicit On

Partial Public Class DS_doctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTIPOCARGAIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDTIPOCARGAIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDTIPOCARGAIMPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDTIPOCARGAIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTIPOCARGAEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDTIPOCARGAEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDTIPOCARGAEXPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDTIPOCARGAEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGAIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TIPOCARGAIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGAIMPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TIPOCARGAIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGAEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TIPOCARGAEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGAEXPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TIPOCARGAEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGAIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.DESCRIPCARGAIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGAIMPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.DESCRIPCARGAIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGAEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.DESCRIPCARGAEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGAEXPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.DESCRIPCARGAEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADAIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TONESTIMADAIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADAIMPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TONESTIMADAIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADAEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TONESTIMADAEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADAEXPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TONESTIMADAEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESGPREVIMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.DESGPREVIMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESGPREVIMPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.DESGPREVIMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGPREVEXPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.CARGPREVEXPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CARGPREVEXPO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.CARGPREVEXPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMSI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.MMSIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MMSI' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.MMSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDEMPREMOLCADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDEMPREMOLCADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDEMPREMOLCADOR' de la tabla 'AVISOARRIBO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDEMPREMOLCADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDEMPPILOTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDEMPPILOTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDEMPPILOTO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDEMPPILOTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBREREMOLCADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.NOMBREREMOLCADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBREREMOLCADOR' de la tabla 'AVISOARRIBO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.NOMBREREMOLCADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBREPILOTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.NOMBREPILOTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBREPILOTO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.NOMBREPILOTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTIPOCARGACABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDTIPOCARGACABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDTIPOCARGACABENT' de la tabla 'AVISOARRIBO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDTIPOCARGACABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTIPOCARGACABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDTIPOCARGACABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDTIPOCARGACABSAL' de la tabla 'AVISOARRIBO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDTIPOCARGACABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGACABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TIPOCARGACABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGACABENT' de la tabla 'AVISOARRIBO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TIPOCARGACABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOCARGACABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TIPOCARGACABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOCARGACABSAL' de la tabla 'AVISOARRIBO' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TIPOCARGACABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGACABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.DESCRIPCARGACABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGACABENT' de la tabla 'AVISOARRIBO' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.DESCRIPCARGACABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGACABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.DESCRIPCARGACABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGACABSAL' de la tabla 'AVISOARRIBO' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.DESCRIPCARGACABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADACABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TONESTIMADACABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADACABENT' de la tabla 'AVISOARRIBO' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TONESTIMADACABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONESTIMADACABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TONESTIMADACABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONESTIMADACABSAL' de la tabla 'AVISOARRIBO' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TONESTIMADACABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESGPREVCABENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.DESGPREVCABENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESGPREVCABENT' de la tabla 'AVISOARRIBO' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.DESGPREVCABENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARGPREVCABSAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.CARGPREVCABSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CARGPREVCABSAL' de la tabla 'AVISOARRIBO' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.CARGPREVCABSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.OBSERVACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBSERVACIONES' de la tabla 'AVISOARRIBO' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.OBSERVACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHA_CREACIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.FECHA_CREACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHA_CREACIONNull()
            Me(Me.tableAVISOARRIBO.FECHA_CREACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMISORNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.EMISORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMISORNull()
            Me(Me.tableAVISOARRIBO.EMISORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIAJENull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIAJENull()
            Me(Me.tableAVISOARRIBO.VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDBUQUENull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDBUQUENull()
            Me(Me.tableAVISOARRIBO.IDBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableAVISOARRIBO.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANDERANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.BANDERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANDERANull()
            Me(Me.tableAVISOARRIBO.BANDERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRBNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TRBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRBNull()
            Me(Me.tableAVISOARRIBO.TRBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRNNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRNNull()
            Me(Me.tableAVISOARRIBO.TRNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableAVISOARRIBO.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableAVISOARRIBO.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLETRADELLAMADANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.LETRADELLAMADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLETRADELLAMADANull()
            Me(Me.tableAVISOARRIBO.LETRADELLAMADAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANGANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.MANGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANGANull()
            Me(Me.tableAVISOARRIBO.MANGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_ETANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.F_ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_ETANull()
            Me(Me.tableAVISOARRIBO.F_ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_ETFNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.F_ETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_ETFNull()
            Me(Me.tableAVISOARRIBO.F_ETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPAISORIGENNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDPAISORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPAISORIGENNull()
            Me(Me.tableAVISOARRIBO.IDPAISORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISORIGENNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.PAISORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISORIGENNull()
            Me(Me.tableAVISOARRIBO.PAISORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPAISDESTINONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDPAISDESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPAISDESTINONull()
            Me(Me.tableAVISOARRIBO.IDPAISDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISDESTINONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.PAISDESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISDESTINONull()
            Me(Me.tableAVISOARRIBO.PAISDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPUERTOORIGENNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDPUERTOORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPUERTOORIGENNull()
            Me(Me.tableAVISOARRIBO.IDPUERTOORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTOORIGENNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.PUERTOORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTOORIGENNull()
            Me(Me.tableAVISOARRIBO.PUERTOORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPUERTODESTINONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDPUERTODESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPUERTODESTINONull()
            Me(Me.tableAVISOARRIBO.IDPUERTODESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTODESTINONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.PUERTODESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTODESTINONull()
            Me(Me.tableAVISOARRIBO.PUERTODESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTEAFACTURARNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.CTEAFACTURARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTEAFACTURARNull()
            Me(Me.tableAVISOARRIBO.CTEAFACTURARColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
