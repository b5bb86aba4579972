Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBO_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISDESTINONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.PAISDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTOORIGENNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.PUERTOORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTOORIGENNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.PUERTOORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTODESTINONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.PUERTODESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTODESTINONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.PUERTODESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTEAFACTURARNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.CTEAFACTURARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTEAFACTURARNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.CTEAFACTURARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGAIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGAIMPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGAEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGAEXPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGAEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGAIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGAIMPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGAEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGAEXPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGAEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADAIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADAIMPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADAEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADAEXPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADAEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESGPREVIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.DESGPREVIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESGPREVIMPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.DESGPREVIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCARGPREVEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.CARGPREVEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCARGPREVEXPONull()
            Me(Me.tableAVISOARRIBO_IMPRESION.CARGPREVEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMSINull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.MMSIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMSINull()
            Me(Me.tableAVISOARRIBO_IMPRESION.MMSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREMOLCADORNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.REMOLCADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREMOLCADORNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.REMOLCADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPILOTOSNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.PILOTOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPILOTOSNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.PILOTOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGACABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGACABENTNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGACABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGACABSALNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TIPOCARGACABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGACABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGACABENTNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGACABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGACABSALNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.DESCRIPCARGACABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADACABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADACABENTNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADACABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADACABSALNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.TONESTIMADACABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESGPREVCABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.DESGPREVCABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESGPREVCABENTNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.DESGPREVCABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCARGPREVCABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.CARGPREVCABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCARGPREVCABSALNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.CARGPREVCABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVACIONESNull()
            Me(Me.tableAVISOARRIBO_IMPRESION.OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_IMPRESION.FIRMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMANull()
            Me(Me.tableAVISOARRIBO_IMPRESION.FIRMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_NAV_IMPRESIONRows() As AVISOARRIBO_NAV_IMPRESIONRow()
            If (Me.Table.ChildRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION") Is Nothing) Then
                Return New AVISOARRIBO_NAV_IMPRESIONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION")),AVISOARRIBO_NAV_IMPRESIONRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_OP_BUQUE_IMPRESIONRows() As AVISOARRIBO_OP_BUQUE_IMPRESIONRow()
            If (Me.Table.ChildRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION") Is Nothing) Then
                Return New AVISOARRIBO_OP_BUQUE_IMPRESIONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION")),AVISOARRIBO_OP_BUQUE_IMPRESIONRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_MAN_IMPRESIONRows() As AVISOARRIBO_MAN_IMPRESIONRow()
            If (Me.Table.ChildRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION") Is Nothing) Then
                Return New AVISOARRIBO_MAN_IMPRESIONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION")),AVISOARRIBO_MAN_IMPRESIONRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_ANEXO_IMPRESIONRows() As AVISOARRIBO_ANEXO_IMPRESIONRow()
            If (Me.Table.ChildRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION") Is Nothing) Then
                Return New AVISOARRIBO_ANEXO_IMPRESIONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION")),AVISOARRIBO_ANEXO_IMPRESIONRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_OP_BUQUE_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_OP_BUQUE_IMPRESION As AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION = CType(Me.Table,AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_OP_BUQUE_IMPRESION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDOPERACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.IDOPERACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDOPERACION' de la tabla 'AVISOARRIBO_OP_BUQUE_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.IDOPERACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.OPERACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OPERACION' de la tabla 'AVISOARRIBO_OP_BUQUE_IMPRESION' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.OPERACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBO_IMPRESIONRow() As AVISOARRIBO_IMPRESIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION")),AVISOARRIBO_IMPRESIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.IDOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDOPERACIONNull()
            Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.IDOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.OPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPERACIONNull()
            Me(Me.tableAVISOARRIBO_OP_BUQUE_IMPRESION.OPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_MAN_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_MAN_IMPRESION As AVISOARRIBO_MAN_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_MAN_IMPRESION = CType(Me.Table,AVISOARRIBO_MAN_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_MAN_IMPRESION.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_MAN_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_MAN_IMPRESION.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_MAN_IMPRESION.IDMANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDMANIOBRISTA' de la tabla 'AVISOARRIBO_MAN_IMPRESION' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_MAN_IMPRESION.IDMANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_MAN_IMPRESION.MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRISTA' de la tabla 'AVISOARRIBO_MAN_IMPRESION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_MAN_IMPRESION.MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBO_IMPRESIONRow() As AVISOARRIBO_IMPRESIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION")),AVISOARRIBO_IMPRESIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_MAN_IMPRESION"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_MAN_IMPRESION.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_MAN_IMPRESION.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_MAN_IMPRESION.IDMANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMANIOBRISTANull()
            Me(Me.tableAVISOARRIBO_MAN_IMPRESION.IDMANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_MAN_IMPRESION.MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANIOBRISTANull()
            Me(Me.tableAVISOARRIBO_MAN_IMPRESION.MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AVISOARRIBO_ANEXO_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_ANEXO_IMPRESION As AVISOARRIBO_ANEXO_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_ANEXO_IMPRESION = CType(Me.Table,AVISOARRIBO_ANEXO_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_ANEXO_IMPRESION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.IDARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDARCHIVO' de la tabla 'AVISOARRIBO_ANEXO_IMPRESION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.IDARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBREARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.NOMBREARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBREARCHIVO' de la tabla 'AVISOARRIBO_ANEXO_IMPRESION' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.NOMBREARCHIVOColumn) = value
            End Set
        End Property
    End Class
    
End Class
