Partial Public Class DS_doctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBO_ANEXORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_ANEXO.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO.IDARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDARCHIVONull()
            Me(Me.tableAVISOARRIBO_ANEXO.IDARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBREARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO.NOMBREARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBREARCHIVONull()
            Me(Me.tableAVISOARRIBO_ANEXO.NOMBREARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableAVISOARRIBO_ANEXO.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHIVOBINNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO.ARCHIVOBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHIVOBINNull()
            Me(Me.tableAVISOARRIBO_ANEXO.ARCHIVOBINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_NAVIERARow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_NAVIERA As AVISOARRIBO_NAVIERADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_NAVIERA = CType(Me.Table,AVISOARRIBO_NAVIERADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_NAVIERA.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_NAVIERA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_NAVIERA.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_NAVIERA.IDNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDNAVIERA' de la tabla 'AVISOARRIBO_NAVIERA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_NAVIERA.IDNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_NAVIERA.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'AVISOARRIBO_NAVIERA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_NAVIERA.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBORow() As AVISOARRIBORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_NAVIERA")),AVISOARRIBORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVISOARRIBO_AVISOARRIBO_NAVIERA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_NAVIERA.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_NAVIERA.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_NAVIERA.IDNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNAVIERANull()
            Me(Me.tableAVISOARRIBO_NAVIERA.IDNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_NAVIERA.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableAVISOARRIBO_NAVIERA.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AVISOARRIBORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AVISOARRIBORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AVISOARRIBORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_OP_BUQUERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AVISOARRIBO_OP_BUQUERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AVISOARRIBO_OP_BUQUERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AVISOARRIBO_OP_BUQUERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_MANIOBRISTARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AVISOARRIBO_MANIOBRISTARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AVISOARRIBO_MANIOBRISTARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AVISOARRIBO_MANIOBRISTARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_ANEXORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AVISOARRIBO_ANEXORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AVISOARRIBO_ANEXORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AVISOARRIBO_ANEXORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_NAVIERARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AVISOARRIBO_NAVIERARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AVISOARRIBO_NAVIERARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AVISOARRIBO_NAVIERARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub AVISOARRIBORowChangeEventHandler(ByVal sender As Object, ByVal e As AVISOARRIBORowChangeEvent)
    
    Public Delegate Sub AVISOARRIBO_ANEXORowChangeEventHandler(ByVal sender As Object, ByVal e As AVISOARRIBO_ANEXORowChangeEvent)
    
    Public Delegate Sub AVISOARRIBO_MANIOBRISTARowChangeEventHandler(ByVal sender As Object, ByVal e As AVISOARRIBO_MANIOBRISTARowChangeEvent)
    
    Public Delegate Sub AVISOARRIBO_NAVIERARowChangeEventHandler(ByVal sender As Object, ByVal e As AVISOARRIBO_NAVIERARowChangeEvent)
    
    Public Delegate Sub AVISOARRIBO_OP_BUQUERowChangeEventHandler(ByVal sender As Object, ByVal e As AVISOARRIBO_OP_BUQUERowChangeEvent)
    
End Class
