' The drivers kept in transportistas.xml beside the program.
Option Strict Off
Option Explicit On

Partial Public Class DS_TransportistaLocal
    Inherits Global.System.Data.DataSet
        
    Private tableCHOFERES As CHOFERESDataTable
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CHOFERES() As CHOFERESDataTable
        Get
            Return Me.tableCHOFERES
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_TransportistaLocal = CType(MyBase.Clone,DS_TransportistaLocal)
        cln.InitVars
        Return cln
    End Function
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCHOFERES = CType(MyBase.Tables("CHOFERES"),CHOFERESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHOFERES) Is Nothing) Then
                Me.tableCHOFERES.InitVars
            End If
        End If
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_TransportistaLocal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_TransportistaLocal.xsd"
        Me.EnforceConstraints = true
        Me.tableCHOFERES = New CHOFERESDataTable()
        MyBase.Tables.Add(Me.tableCHOFERES)
    End Sub
        
    Public Delegate Sub CHOFERESRowChangeEventHandler(ByVal sender As Object, ByVal e As CHOFERESRowChangeEvent)
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CHOFERESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLicencia As Global.System.Data.DataColumn
        
        Private columnChofer As Global.System.Data.DataColumn
        
        Private columnLineaTransportista As Global.System.Data.DataColumn
        
        Private columnNumeroEconomico As Global.System.Data.DataColumn
        
        Private columnPlacas As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CHOFERES"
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
        Public ReadOnly Property LicenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChoferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChofer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LineaTransportistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaTransportista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroEconomicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroEconomico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacas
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CHOFERESRow
            Get
                Return CType(Me.Rows(index),CHOFERESRow)
            End Get
        End Property
        
        Public Event CHOFERESRowChanging As CHOFERESRowChangeEventHandler
        
        Public Event CHOFERESRowChanged As CHOFERESRowChangeEventHandler
        
        Public Event CHOFERESRowDeleting As CHOFERESRowChangeEventHandler
        
        Public Event CHOFERESRowDeleted As CHOFERESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCHOFERESRow(ByVal row As CHOFERESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCHOFERESRow(ByVal Licencia As String, ByVal Chofer As String, ByVal LineaTransportista As String, ByVal NumeroEconomico As String, ByVal Placas As String) As CHOFERESRow
            Dim rowCHOFERESRow As CHOFERESRow = CType(Me.NewRow,CHOFERESRow)
            Dim columnValuesArray() As Object = New Object() {Licencia, Chofer, LineaTransportista, NumeroEconomico, Placas}
            rowCHOFERESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCHOFERESRow)
            Return rowCHOFERESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLicencia(ByVal Licencia As String) As CHOFERESRow
            Return CType(Me.Rows.Find(New Object() {Licencia}),CHOFERESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CHOFERESDataTable = CType(MyBase.Clone,CHOFERESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CHOFERESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLicencia = MyBase.Columns("Licencia")
            Me.columnChofer = MyBase.Columns("Chofer")
            Me.columnLineaTransportista = MyBase.Columns("LineaTransportista")
            Me.columnNumeroEconomico = MyBase.Columns("NumeroEconomico")
            Me.columnPlacas = MyBase.Columns("Placas")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLicencia = New Global.System.Data.DataColumn("Licencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicencia)
            Me.columnChofer = New Global.System.Data.DataColumn("Chofer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChofer)
            Me.columnLineaTransportista = New Global.System.Data.DataColumn("LineaTransportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaTransportista)
            Me.columnNumeroEconomico = New Global.System.Data.DataColumn("NumeroEconomico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEconomico)
            Me.columnPlacas = New Global.System.Data.DataColumn("Placas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CHOFERESKey1", New Global.System.Data.DataColumn() {Me.columnLicencia}, true))
            Me.columnLicencia.AllowDBNull = false
            Me.columnLicencia.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCHOFERESRow() As CHOFERESRow
            Return CType(Me.NewRow,CHOFERESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CHOFERESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CHOFERESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CHOFERESRowChangedEvent) Is Nothing) Then
                RaiseEvent CHOFERESRowChanged(Me, New CHOFERESRowChangeEvent(CType(e.Row,CHOFERESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CHOFERESRowChangingEvent) Is Nothing) Then
                RaiseEvent CHOFERESRowChanging(Me, New CHOFERESRowChangeEvent(CType(e.Row,CHOFERESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CHOFERESRowDeletedEvent) Is Nothing) Then
                RaiseEvent CHOFERESRowDeleted(Me, New CHOFERESRowChangeEvent(CType(e.Row,CHOFERESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CHOFERESRowDeletingEvent) Is Nothing) Then
                RaiseEvent CHOFERESRowDeleting(Me, New CHOFERESRowChangeEvent(CType(e.Row,CHOFERESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCHOFERESRow(ByVal row As CHOFERESRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CHOFERESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCHOFERES As CHOFERESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCHOFERES = CType(Me.Table,CHOFERESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Licencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHOFERES.LicenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Licencia' in table 'CHOFERES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHOFERES.LicenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chofer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHOFERES.ChoferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chofer' in table 'CHOFERES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHOFERES.ChoferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineaTransportista() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHOFERES.LineaTransportistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaTransportista' in table 'CHOFERES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHOFERES.LineaTransportistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroEconomico() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHOFERES.NumeroEconomicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroEconomico' in table 'CHOFERES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHOFERES.NumeroEconomicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placas() As String
            Get
                Try 
                    Return CType(Me(Me.tableCHOFERES.PlacasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Placas' in table 'CHOFERES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHOFERES.PlacasColumn) = value
            End Set
        End Property
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CHOFERESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CHOFERESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CHOFERESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CHOFERESRow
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
