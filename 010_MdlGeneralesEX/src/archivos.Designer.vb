' The attachments list of ucArchivos (the columns its grid shows).
Option Strict Off
Option Explicit On

Partial Public Class archivos
    Inherits Global.System.Data.DataSet
        
    Private tableARCHIVOS As ARCHIVOSDataTable
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ARCHIVOS() As ARCHIVOSDataTable
        Get
            Return Me.tableARCHIVOS
        End Get
    End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As archivos = CType(MyBase.Clone,archivos)
        cln.InitVars
        Return cln
    End Function
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableARCHIVOS = CType(MyBase.Tables("ARCHIVOS"),ARCHIVOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARCHIVOS) Is Nothing) Then
                Me.tableARCHIVOS.InitVars
            End If
        End If
    End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "archivos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/archivos.xsd"
        Me.EnforceConstraints = true
        Me.tableARCHIVOS = New ARCHIVOSDataTable()
        MyBase.Tables.Add(Me.tableARCHIVOS)
    End Sub
        
    Public Delegate Sub ARCHIVOSRowChangeEventHandler(ByVal sender As Object, ByVal e As ARCHIVOSRowChangeEvent)
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARCHIVOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnARCHIVO As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnLONGITUD As Global.System.Data.DataColumn
        
        Private columnCONSTANCIAEXPEDIENTE As Global.System.Data.DataColumn
        
        Private columnTRANSPORTE As Global.System.Data.DataColumn
        
        Private columnPREALTA As Global.System.Data.DataColumn
        
        Private columnLOCAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARCHIVOS"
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
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHIVO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LONGITUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLONGITUD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONSTANCIAEXPEDIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONSTANCIAEXPEDIENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSPORTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSPORTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PREALTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREALTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCAL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARCHIVOSRow
            Get
                Return CType(Me.Rows(index),ARCHIVOSRow)
            End Get
        End Property
        
        Public Event ARCHIVOSRowChanging As ARCHIVOSRowChangeEventHandler
        
        Public Event ARCHIVOSRowChanged As ARCHIVOSRowChangeEventHandler
        
        Public Event ARCHIVOSRowDeleting As ARCHIVOSRowChangeEventHandler
        
        Public Event ARCHIVOSRowDeleted As ARCHIVOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddARCHIVOSRow(ByVal row As ARCHIVOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddARCHIVOSRow(ByVal CODIGO As String, ByVal ARCHIVO As String, ByVal NOMBRE As String, ByVal DESCRIPCION As String, ByVal LONGITUD As Integer, ByVal CONSTANCIAEXPEDIENTE As Integer, ByVal TRANSPORTE As Integer, ByVal PREALTA As Integer, ByVal LOCAL As String) As ARCHIVOSRow
            Dim rowARCHIVOSRow As ARCHIVOSRow = CType(Me.NewRow,ARCHIVOSRow)
            Dim columnValuesArray() As Object = New Object() {CODIGO, ARCHIVO, NOMBRE, DESCRIPCION, LONGITUD, CONSTANCIAEXPEDIENTE, TRANSPORTE, PREALTA, LOCAL}
            rowARCHIVOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARCHIVOSRow)
            Return rowARCHIVOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARCHIVOSDataTable = CType(MyBase.Clone,ARCHIVOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARCHIVOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnARCHIVO = MyBase.Columns("ARCHIVO")
            Me.columnNOMBRE = MyBase.Columns("NOMBRE")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnLONGITUD = MyBase.Columns("LONGITUD")
            Me.columnCONSTANCIAEXPEDIENTE = MyBase.Columns("CONSTANCIAEXPEDIENTE")
            Me.columnTRANSPORTE = MyBase.Columns("TRANSPORTE")
            Me.columnPREALTA = MyBase.Columns("PREALTA")
            Me.columnLOCAL = MyBase.Columns("LOCAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnARCHIVO = New Global.System.Data.DataColumn("ARCHIVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHIVO)
            Me.columnNOMBRE = New Global.System.Data.DataColumn("NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnLONGITUD = New Global.System.Data.DataColumn("LONGITUD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLONGITUD)
            Me.columnCONSTANCIAEXPEDIENTE = New Global.System.Data.DataColumn("CONSTANCIAEXPEDIENTE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONSTANCIAEXPEDIENTE)
            Me.columnTRANSPORTE = New Global.System.Data.DataColumn("TRANSPORTE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSPORTE)
            Me.columnPREALTA = New Global.System.Data.DataColumn("PREALTA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREALTA)
            Me.columnLOCAL = New Global.System.Data.DataColumn("LOCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCAL)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewARCHIVOSRow() As ARCHIVOSRow
            Return CType(Me.NewRow,ARCHIVOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARCHIVOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARCHIVOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARCHIVOSRowChangedEvent) Is Nothing) Then
                RaiseEvent ARCHIVOSRowChanged(Me, New ARCHIVOSRowChangeEvent(CType(e.Row,ARCHIVOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARCHIVOSRowChangingEvent) Is Nothing) Then
                RaiseEvent ARCHIVOSRowChanging(Me, New ARCHIVOSRowChangeEvent(CType(e.Row,ARCHIVOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARCHIVOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent ARCHIVOSRowDeleted(Me, New ARCHIVOSRowChangeEvent(CType(e.Row,ARCHIVOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARCHIVOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent ARCHIVOSRowDeleting(Me, New ARCHIVOSRowChangeEvent(CType(e.Row,ARCHIVOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveARCHIVOSRow(ByVal row As ARCHIVOSRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARCHIVOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableARCHIVOS As ARCHIVOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARCHIVOS = CType(Me.Table,ARCHIVOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGO' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.ARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARCHIVO' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.ARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPCION' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LONGITUD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.LONGITUDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LONGITUD' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.LONGITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONSTANCIAEXPEDIENTE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONSTANCIAEXPEDIENTE' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSPORTE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.TRANSPORTEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSPORTE' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.TRANSPORTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREALTA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.PREALTAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREALTA' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.PREALTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.LOCALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCAL' in table 'ARCHIVOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.LOCALColumn) = value
            End Set
        End Property
        
    End Class
        
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ARCHIVOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ARCHIVOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ARCHIVOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ARCHIVOSRow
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
