Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DS_docfirma
    Inherits Global.System.Data.DataSet
    Public Delegate Sub ENCABEZADORowChangeEventHandler(ByVal sender As Object, ByVal e As ENCABEZADORowChangeEvent)
    
    Public Delegate Sub DETALLERowChangeEventHandler(ByVal sender As Object, ByVal e As DETALLERowChangeEvent)
    
    Public Delegate Sub IMPORTADOR_EXPORTADORRowChangeEventHandler(ByVal sender As Object, ByVal e As IMPORTADOR_EXPORTADORRowChangeEvent)
    
    Public Delegate Sub TRASLADOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TRASLADOSRowChangeEvent)
    
    Public Delegate Sub AGENTE_ADUANALRowChangeEventHandler(ByVal sender As Object, ByVal e As AGENTE_ADUANALRowChangeEvent)
    
    Public Delegate Sub AUTORIZACION_RECINTORowChangeEventHandler(ByVal sender As Object, ByVal e As AUTORIZACION_RECINTORowChangeEvent)
    
    Public Delegate Sub DATOS_VEHICULORowChangeEventHandler(ByVal sender As Object, ByVal e As DATOS_VEHICULORowChangeEvent)
    
    Partial Public Class DATOS_VEHICULORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENCABEZADORow() As ENCABEZADORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ENCABEZADO_DATOS VEHICULO")),ENCABEZADORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ENCABEZADO_DATOS VEHICULO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATOS_DELVEHICULONull() As Boolean
            Return Me.IsNull(Me.tableDATOS_VEHICULO.DATOS_DELVEHICULOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATOS_DELVEHICULONull()
            Me(Me.tableDATOS_VEHICULO.DATOS_DELVEHICULOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINEA_TRANSPORTISTANull() As Boolean
            Return Me.IsNull(Me.tableDATOS_VEHICULO.LINEA_TRANSPORTISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINEA_TRANSPORTISTANull()
            Me(Me.tableDATOS_VEHICULO.LINEA_TRANSPORTISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_DELCHOFERNull() As Boolean
            Return Me.IsNull(Me.tableDATOS_VEHICULO.NOMBRE_DELCHOFERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_DELCHOFERNull()
            Me(Me.tableDATOS_VEHICULO.NOMBRE_DELCHOFERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACASNull() As Boolean
            Return Me.IsNull(Me.tableDATOS_VEHICULO.PLACASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACASNull()
            Me(Me.tableDATOS_VEHICULO.PLACASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNO_ECONOMICONull() As Boolean
            Return Me.IsNull(Me.tableDATOS_VEHICULO.NO_ECONOMICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNO_ECONOMICONull()
            Me(Me.tableDATOS_VEHICULO.NO_ECONOMICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNO_LICENCIANull() As Boolean
            Return Me.IsNull(Me.tableDATOS_VEHICULO.NO_LICENCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNO_LICENCIANull()
            Me(Me.tableDATOS_VEHICULO.NO_LICENCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIO_DE_INGRESONull() As Boolean
            Return Me.IsNull(Me.tableDATOS_VEHICULO.FOLIO_DE_INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIO_DE_INGRESONull()
            Me(Me.tableDATOS_VEHICULO.FOLIO_DE_INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ENCABEZADORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ENCABEZADORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ENCABEZADORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ENCABEZADORow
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
    Public Class DETALLERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DETALLERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DETALLERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DETALLERow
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
    Public Class IMPORTADOR_EXPORTADORRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IMPORTADOR_EXPORTADORRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IMPORTADOR_EXPORTADORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IMPORTADOR_EXPORTADORRow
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
    Public Class TRASLADOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRASLADOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRASLADOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRASLADOSRow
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
    Public Class AGENTE_ADUANALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AGENTE_ADUANALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AGENTE_ADUANALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AGENTE_ADUANALRow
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
    Public Class AUTORIZACION_RECINTORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AUTORIZACION_RECINTORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AUTORIZACION_RECINTORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AUTORIZACION_RECINTORow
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
    Public Class DATOS_VEHICULORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DATOS_VEHICULORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DATOS_VEHICULORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DATOS_VEHICULORow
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
End Class
