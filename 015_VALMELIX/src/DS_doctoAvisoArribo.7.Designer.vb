Partial Public Class DS_doctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDTIPOCARGAIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDTIPOCARGAIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDTIPOCARGAIMPONull()
            Me(Me.tableAVISOARRIBO.IDTIPOCARGAIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDTIPOCARGAEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDTIPOCARGAEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDTIPOCARGAEXPONull()
            Me(Me.tableAVISOARRIBO.IDTIPOCARGAEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGAIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TIPOCARGAIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGAIMPONull()
            Me(Me.tableAVISOARRIBO.TIPOCARGAIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGAEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TIPOCARGAEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGAEXPONull()
            Me(Me.tableAVISOARRIBO.TIPOCARGAEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGAIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.DESCRIPCARGAIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGAIMPONull()
            Me(Me.tableAVISOARRIBO.DESCRIPCARGAIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGAEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.DESCRIPCARGAEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGAEXPONull()
            Me(Me.tableAVISOARRIBO.DESCRIPCARGAEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADAIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TONESTIMADAIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADAIMPONull()
            Me(Me.tableAVISOARRIBO.TONESTIMADAIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADAEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TONESTIMADAEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADAEXPONull()
            Me(Me.tableAVISOARRIBO.TONESTIMADAEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESGPREVIMPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.DESGPREVIMPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESGPREVIMPONull()
            Me(Me.tableAVISOARRIBO.DESGPREVIMPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCARGPREVEXPONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.CARGPREVEXPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCARGPREVEXPONull()
            Me(Me.tableAVISOARRIBO.CARGPREVEXPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMSINull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.MMSIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMSINull()
            Me(Me.tableAVISOARRIBO.MMSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDEMPREMOLCADORNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDEMPREMOLCADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDEMPREMOLCADORNull()
            Me(Me.tableAVISOARRIBO.IDEMPREMOLCADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDEMPPILOTONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDEMPPILOTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDEMPPILOTONull()
            Me(Me.tableAVISOARRIBO.IDEMPPILOTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBREREMOLCADORNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.NOMBREREMOLCADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBREREMOLCADORNull()
            Me(Me.tableAVISOARRIBO.NOMBREREMOLCADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBREPILOTONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.NOMBREPILOTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBREPILOTONull()
            Me(Me.tableAVISOARRIBO.NOMBREPILOTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDTIPOCARGACABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDTIPOCARGACABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDTIPOCARGACABENTNull()
            Me(Me.tableAVISOARRIBO.IDTIPOCARGACABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDTIPOCARGACABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.IDTIPOCARGACABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDTIPOCARGACABSALNull()
            Me(Me.tableAVISOARRIBO.IDTIPOCARGACABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGACABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TIPOCARGACABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGACABENTNull()
            Me(Me.tableAVISOARRIBO.TIPOCARGACABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOCARGACABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TIPOCARGACABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOCARGACABSALNull()
            Me(Me.tableAVISOARRIBO.TIPOCARGACABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGACABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.DESCRIPCARGACABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGACABENTNull()
            Me(Me.tableAVISOARRIBO.DESCRIPCARGACABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGACABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.DESCRIPCARGACABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGACABSALNull()
            Me(Me.tableAVISOARRIBO.DESCRIPCARGACABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADACABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TONESTIMADACABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADACABENTNull()
            Me(Me.tableAVISOARRIBO.TONESTIMADACABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONESTIMADACABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.TONESTIMADACABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONESTIMADACABSALNull()
            Me(Me.tableAVISOARRIBO.TONESTIMADACABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESGPREVCABENTNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.DESGPREVCABENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESGPREVCABENTNull()
            Me(Me.tableAVISOARRIBO.DESGPREVCABENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCARGPREVCABSALNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.CARGPREVCABSALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCARGPREVCABSALNull()
            Me(Me.tableAVISOARRIBO.CARGPREVCABSALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO.OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVACIONESNull()
            Me(Me.tableAVISOARRIBO.OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_NAVIERARows() As AVISOARRIBO_NAVIERARow()
            If (Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_NAVIERA") Is Nothing) Then
                Return New AVISOARRIBO_NAVIERARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_NAVIERA")),AVISOARRIBO_NAVIERARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_ANEXORows() As AVISOARRIBO_ANEXORow()
            If (Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_ANEXO") Is Nothing) Then
                Return New AVISOARRIBO_ANEXORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_ANEXO")),AVISOARRIBO_ANEXORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_MANIOBRISTARows() As AVISOARRIBO_MANIOBRISTARow()
            If (Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA") Is Nothing) Then
                Return New AVISOARRIBO_MANIOBRISTARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA")),AVISOARRIBO_MANIOBRISTARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVISOARRIBO_OP_BUQUERows() As AVISOARRIBO_OP_BUQUERow()
            If (Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE") Is Nothing) Then
                Return New AVISOARRIBO_OP_BUQUERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE")),AVISOARRIBO_OP_BUQUERow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_OP_BUQUERow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_OP_BUQUE As AVISOARRIBO_OP_BUQUEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_OP_BUQUE = CType(Me.Table,AVISOARRIBO_OP_BUQUEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_OP_BUQUE.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_OP_BUQUE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_OP_BUQUE.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDOPERACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_OP_BUQUE.IDOPERACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDOPERACION' de la tabla 'AVISOARRIBO_OP_BUQUE' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_OP_BUQUE.IDOPERACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_OP_BUQUE.OPERACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OPERACION' de la tabla 'AVISOARRIBO_OP_BUQUE' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_OP_BUQUE.OPERACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBORow() As AVISOARRIBORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE")),AVISOARRIBORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_OP_BUQUE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_OP_BUQUE.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_OP_BUQUE.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_OP_BUQUE.IDOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDOPERACIONNull()
            Me(Me.tableAVISOARRIBO_OP_BUQUE.IDOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_OP_BUQUE.OPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPERACIONNull()
            Me(Me.tableAVISOARRIBO_OP_BUQUE.OPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_MANIOBRISTARow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_MANIOBRISTA As AVISOARRIBO_MANIOBRISTADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_MANIOBRISTA = CType(Me.Table,AVISOARRIBO_MANIOBRISTADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_MANIOBRISTA.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_MANIOBRISTA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_MANIOBRISTA.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_MANIOBRISTA.IDMANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDMANIOBRISTA' de la tabla 'AVISOARRIBO_MANIOBRISTA' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_MANIOBRISTA.IDMANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_MANIOBRISTA.MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRISTA' de la tabla 'AVISOARRIBO_MANIOBRISTA' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_MANIOBRISTA.MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBORow() As AVISOARRIBORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA")),AVISOARRIBORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_MANIOBRISTA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_MANIOBRISTA.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_MANIOBRISTA.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_MANIOBRISTA.IDMANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMANIOBRISTANull()
            Me(Me.tableAVISOARRIBO_MANIOBRISTA.IDMANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_MANIOBRISTA.MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANIOBRISTANull()
            Me(Me.tableAVISOARRIBO_MANIOBRISTA.MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AVISOARRIBO_ANEXORow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_ANEXO As AVISOARRIBO_ANEXODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_ANEXO = CType(Me.Table,AVISOARRIBO_ANEXODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_ANEXO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO.IDARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDARCHIVO' de la tabla 'AVISOARRIBO_ANEXO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO.IDARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBREARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO.NOMBREARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBREARCHIVO' de la tabla 'AVISOARRIBO_ANEXO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO.NOMBREARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'AVISOARRIBO_ANEXO' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHIVOBIN() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO.ARCHIVOBINColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ARCHIVOBIN' de la tabla 'AVISOARRIBO_ANEXO' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO.ARCHIVOBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBORow() As AVISOARRIBORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_ANEXO")),AVISOARRIBORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_ANEXO"))
            End Set
        End Property
        
    End Class
    
End Class
