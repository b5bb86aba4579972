Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONTENEDORESCENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CONTENEDORESCENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CONTENEDORESCENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESCSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CONTENEDORESCSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CONTENEDORESCSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CONTENEDORESCSALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESCSALIMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CONTENEDORESCSALIMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CONTENEDORESCSALIMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CONTENEDORESCSALIMORow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESCENTIMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CONTENEDORESCENTIMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CONTENEDORESCENTIMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CONTENEDORESCENTIMORow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUCENTIMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CARGASUCENTIMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CARGASUCENTIMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CARGASUCENTIMORow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUCENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CARGASUCENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CARGASUCENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CARGASUCENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUCSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CARGASUCSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CARGASUCSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CARGASUCSALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASUCSALIMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CARGASUCSALIMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CARGASUCSALIMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CARGASUCSALIMORow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MANIOBRISTASCENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MANIOBRISTASCENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MANIOBRISTASCENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MANIOBRISTASCENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MANIOBRISTASCSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MANIOBRISTASCSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MANIOBRISTASCSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MANIOBRISTASCSALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EQUIPOSCENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EQUIPOSCENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EQUIPOSCENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EQUIPOSCENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EQUIPOSCSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EQUIPOSCSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EQUIPOSCSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EQUIPOSCSALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AGADUANALCENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AGADUANALCENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AGADUANALCENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AGADUANALCENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AGADUANALCSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AGADUANALCSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AGADUANALCSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AGADUANALCSALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VEHICULOSCENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VEHICULOSCENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VEHICULOSCENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VEHICULOSCENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VEHICULOSCSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VEHICULOSCSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VEHICULOSCSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VEHICULOSCSALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RECINTOSCENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RECINTOSCENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RECINTOSCENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RECINTOSCENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RECINTOSCSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RECINTOSCSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RECINTOSCSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RECINTOSCSALRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MAN_SELECTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MAN_SELECTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MAN_SELECTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MAN_SELECTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NAVIERACENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NAVIERACENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NAVIERACENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NAVIERACENTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NAVIERACSALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NAVIERACSALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NAVIERACSALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NAVIERACSALRow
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
    
    Public Delegate Sub ACTAPLANEACIONRowChangeEventHandler(ByVal sender As Object, ByVal e As ACTAPLANEACIONRowChangeEvent)
    
    Public Delegate Sub ACTAPLANEACION_CARGARowChangeEventHandler(ByVal sender As Object, ByVal e As ACTAPLANEACION_CARGARowChangeEvent)
    
    Public Delegate Sub ADUANAMULTIPLE_IMPRESIONRowChangeEventHandler(ByVal sender As Object, ByVal e As ADUANAMULTIPLE_IMPRESIONRowChangeEvent)
    
    Public Delegate Sub AGADUANALCENTRowChangeEventHandler(ByVal sender As Object, ByVal e As AGADUANALCENTRowChangeEvent)
    
    Public Delegate Sub AGADUANALCSALRowChangeEventHandler(ByVal sender As Object, ByVal e As AGADUANALCSALRowChangeEvent)
    
    Public Delegate Sub AGADUANALEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As AGADUANALEXPORowChangeEvent)
    
    Public Delegate Sub AGADUANALIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As AGADUANALIMPORowChangeEvent)
    
    Public Delegate Sub ARCHIVOSRowChangeEventHandler(ByVal sender As Object, ByVal e As ARCHIVOSRowChangeEvent)
    
    Public Delegate Sub CARGASUCENTIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUCENTIMORowChangeEvent)
    
    Public Delegate Sub CARGASUCENTRowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUCENTRowChangeEvent)
    
    Public Delegate Sub CARGASUCSALIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUCSALIMORowChangeEvent)
    
    Public Delegate Sub CARGASUCSALRowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUCSALRowChangeEvent)
    
    Public Delegate Sub CARGASUEXPOIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUEXPOIMORowChangeEvent)
    
    Public Delegate Sub CARGASUEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUEXPORowChangeEvent)
    
    Public Delegate Sub CARGASUIMPOIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUIMPOIMORowChangeEvent)
    
    Public Delegate Sub CARGASUIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As CARGASUIMPORowChangeEvent)
    
    Public Delegate Sub CONTENEDORESCENTIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESCENTIMORowChangeEvent)
    
    Public Delegate Sub CONTENEDORESCENTRowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESCENTRowChangeEvent)
    
    Public Delegate Sub CONTENEDORESCSALIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESCSALIMORowChangeEvent)
    
    Public Delegate Sub CONTENEDORESCSALRowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESCSALRowChangeEvent)
    
    Public Delegate Sub CONTENEDORESEXPOIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESEXPOIMORowChangeEvent)
    
    Public Delegate Sub CONTENEDORESEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESEXPORowChangeEvent)
    
    Public Delegate Sub CONTENEDORESIMPOIMORowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESIMPOIMORowChangeEvent)
    
    Public Delegate Sub CONTENEDORESIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As CONTENEDORESIMPORowChangeEvent)
    
    Public Delegate Sub EDO_MERCANCIARowChangeEventHandler(ByVal sender As Object, ByVal e As EDO_MERCANCIARowChangeEvent)
    
    Public Delegate Sub EDO_SALDORowChangeEventHandler(ByVal sender As Object, ByVal e As EDO_SALDORowChangeEvent)
    
    Public Delegate Sub EQUIPOSCENTRowChangeEventHandler(ByVal sender As Object, ByVal e As EQUIPOSCENTRowChangeEvent)
    
    Public Delegate Sub EQUIPOSCSALRowChangeEventHandler(ByVal sender As Object, ByVal e As EQUIPOSCSALRowChangeEvent)
    
    Public Delegate Sub EQUIPOSEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As EQUIPOSEXPORowChangeEvent)
    
    Public Delegate Sub EQUIPOSIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As EQUIPOSIMPORowChangeEvent)
    
    Public Delegate Sub INCIDENCIASRowChangeEventHandler(ByVal sender As Object, ByVal e As INCIDENCIASRowChangeEvent)
    
    Public Delegate Sub MANIOBRISTASCENTRowChangeEventHandler(ByVal sender As Object, ByVal e As MANIOBRISTASCENTRowChangeEvent)
    
    Public Delegate Sub MANIOBRISTASCSALRowChangeEventHandler(ByVal sender As Object, ByVal e As MANIOBRISTASCSALRowChangeEvent)
    
    Public Delegate Sub MANIOBRISTASEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As MANIOBRISTASEXPORowChangeEvent)
    
    Public Delegate Sub MANIOBRISTASIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As MANIOBRISTASIMPORowChangeEvent)
    
    Public Delegate Sub MAN_SELECTRowChangeEventHandler(ByVal sender As Object, ByVal e As MAN_SELECTRowChangeEvent)
    
    Public Delegate Sub MCIA_CLIENTERowChangeEventHandler(ByVal sender As Object, ByVal e As MCIA_CLIENTERowChangeEvent)
    
    Public Delegate Sub MCIA_CLIENTE_SELRowChangeEventHandler(ByVal sender As Object, ByVal e As MCIA_CLIENTE_SELRowChangeEvent)
    
    Public Delegate Sub NAVIERACENTRowChangeEventHandler(ByVal sender As Object, ByVal e As NAVIERACENTRowChangeEvent)
    
    Public Delegate Sub NAVIERACSALRowChangeEventHandler(ByVal sender As Object, ByVal e As NAVIERACSALRowChangeEvent)
    
    Public Delegate Sub NAVIERAEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As NAVIERAEXPORowChangeEvent)
    
    Public Delegate Sub NAVIERAIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As NAVIERAIMPORowChangeEvent)
    
    Public Delegate Sub PLANEACIONRowChangeEventHandler(ByVal sender As Object, ByVal e As PLANEACIONRowChangeEvent)
    
    Public Delegate Sub RECINTOSCENTRowChangeEventHandler(ByVal sender As Object, ByVal e As RECINTOSCENTRowChangeEvent)
    
    Public Delegate Sub RECINTOSCSALRowChangeEventHandler(ByVal sender As Object, ByVal e As RECINTOSCSALRowChangeEvent)
    
    Public Delegate Sub RECINTOSEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As RECINTOSEXPORowChangeEvent)
    
    Public Delegate Sub RECINTOSIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As RECINTOSIMPORowChangeEvent)
    
    Public Delegate Sub REG_EMPRESARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_EMPRESARowChangeEvent)
    
    Public Delegate Sub REG_USUARIORowChangeEventHandler(ByVal sender As Object, ByVal e As REG_USUARIORowChangeEvent)
    
    Public Delegate Sub SOLUSUARIOSRowChangeEventHandler(ByVal sender As Object, ByVal e As SOLUSUARIOSRowChangeEvent)
    
    Public Delegate Sub VEHICULOSCENTRowChangeEventHandler(ByVal sender As Object, ByVal e As VEHICULOSCENTRowChangeEvent)
    
    Public Delegate Sub VEHICULOSCSALRowChangeEventHandler(ByVal sender As Object, ByVal e As VEHICULOSCSALRowChangeEvent)
    
    Public Delegate Sub VEHICULOSEXPORowChangeEventHandler(ByVal sender As Object, ByVal e As VEHICULOSEXPORowChangeEvent)
    
    Public Delegate Sub VEHICULOSIMPORowChangeEventHandler(ByVal sender As Object, ByVal e As VEHICULOSIMPORowChangeEvent)
    
End Class
