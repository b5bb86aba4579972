' The customs agency employees kept in empleadoaduanal.xml beside the program.
Option Strict Off
Option Explicit On

Partial Public Class DS_EmpleadoAduanalLocal
    Inherits Global.System.Data.DataSet
        
    Private tableEMPLEADO_AA As EMPLEADO_AADataTable
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property EMPLEADO_AA() As EMPLEADO_AADataTable
        Get
            Return Me.tableEMPLEADO_AA
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_EmpleadoAduanalLocal = CType(MyBase.Clone,DS_EmpleadoAduanalLocal)
        cln.InitVars
        Return cln
    End Function
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEMPLEADO_AA = CType(MyBase.Tables("EMPLEADO_AA"),EMPLEADO_AADataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMPLEADO_AA) Is Nothing) Then
                Me.tableEMPLEADO_AA.InitVars
            End If
        End If
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_EmpleadoAduanalLocal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_EmpleadoAduanalLocal.xsd"
        Me.EnforceConstraints = true
        Me.tableEMPLEADO_AA = New EMPLEADO_AADataTable()
        MyBase.Tables.Add(Me.tableEMPLEADO_AA)
    End Sub
        
    Public Delegate Sub EMPLEADO_AARowChangeEventHandler(ByVal sender As Object, ByVal e As EMPLEADO_AARowChangeEvent)
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EMPLEADO_AADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDC As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnPatente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMPLEADO_AA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMPLEADO_AARow
            Get
                Return CType(Me.Rows(index),EMPLEADO_AARow)
            End Get
        End Property
        
        Public Event EMPLEADO_AARowChanging As EMPLEADO_AARowChangeEventHandler
        
        Public Event EMPLEADO_AARowChanged As EMPLEADO_AARowChangeEventHandler
        
        Public Event EMPLEADO_AARowDeleting As EMPLEADO_AARowChangeEventHandler
        
        Public Event EMPLEADO_AARowDeleted As EMPLEADO_AARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMPLEADO_AARow(ByVal row As EMPLEADO_AARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMPLEADO_AARow(ByVal DC As String, ByVal Nombre As String, ByVal Patente As String) As EMPLEADO_AARow
            Dim rowEMPLEADO_AARow As EMPLEADO_AARow = CType(Me.NewRow,EMPLEADO_AARow)
            Dim columnValuesArray() As Object = New Object() {DC, Nombre, Patente}
            rowEMPLEADO_AARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMPLEADO_AARow)
            Return rowEMPLEADO_AARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDC(ByVal DC As String) As EMPLEADO_AARow
            Return CType(Me.Rows.Find(New Object() {DC}),EMPLEADO_AARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMPLEADO_AADataTable = CType(MyBase.Clone,EMPLEADO_AADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMPLEADO_AADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDC = MyBase.Columns("DC")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnPatente = MyBase.Columns("Patente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDC = New Global.System.Data.DataColumn("DC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDC)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnPatente = New Global.System.Data.DataColumn("Patente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("EMPLEADO_AAKey1", New Global.System.Data.DataColumn() {Me.columnDC}, true))
            Me.columnDC.AllowDBNull = false
            Me.columnDC.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMPLEADO_AARow() As EMPLEADO_AARow
            Return CType(Me.NewRow,EMPLEADO_AARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMPLEADO_AARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMPLEADO_AARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMPLEADO_AARowChangedEvent) Is Nothing) Then
                RaiseEvent EMPLEADO_AARowChanged(Me, New EMPLEADO_AARowChangeEvent(CType(e.Row,EMPLEADO_AARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMPLEADO_AARowChangingEvent) Is Nothing) Then
                RaiseEvent EMPLEADO_AARowChanging(Me, New EMPLEADO_AARowChangeEvent(CType(e.Row,EMPLEADO_AARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMPLEADO_AARowDeletedEvent) Is Nothing) Then
                RaiseEvent EMPLEADO_AARowDeleted(Me, New EMPLEADO_AARowChangeEvent(CType(e.Row,EMPLEADO_AARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMPLEADO_AARowDeletingEvent) Is Nothing) Then
                RaiseEvent EMPLEADO_AARowDeleting(Me, New EMPLEADO_AARowChangeEvent(CType(e.Row,EMPLEADO_AARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMPLEADO_AARow(ByVal row As EMPLEADO_AARow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EMPLEADO_AARow
        Inherits Global.System.Data.DataRow
        
        Private tableEMPLEADO_AA As EMPLEADO_AADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMPLEADO_AA = CType(Me.Table,EMPLEADO_AADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLEADO_AA.DCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DC' in table 'EMPLEADO_AA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLEADO_AA.DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLEADO_AA.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'EMPLEADO_AA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLEADO_AA.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLEADO_AA.PatenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patente' in table 'EMPLEADO_AA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLEADO_AA.PatenteColumn) = value
            End Set
        End Property
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMPLEADO_AARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMPLEADO_AARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EMPLEADO_AARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EMPLEADO_AARow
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
