Option Compare Text

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BUQUESHISTORICODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnNOMBUQUE As Global.System.Data.DataColumn
        
        Private columnFETA As Global.System.Data.DataColumn
        
        Private columnHETA As Global.System.Data.DataColumn
        
        Private columnPAISBUQUE As Global.System.Data.DataColumn
        
        Private columnREGISTRO As Global.System.Data.DataColumn
        
        Private columnESLORA As Global.System.Data.DataColumn
        
        Private columnCALADO As Global.System.Data.DataColumn
        
        Private columnMUELLE As Global.System.Data.DataColumn
        
        Private columnDC As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGA As Global.System.Data.DataColumn
        
        Private columnTONELADAS As Global.System.Data.DataColumn
        
        Private columnORIGENDESTINO As Global.System.Data.DataColumn
        
        Private columnNOMMANIOBRISTA As Global.System.Data.DataColumn
        
        Private columnNAVIERA As Global.System.Data.DataColumn
        
        Private columnNOMNAVIERA As Global.System.Data.DataColumn
        
        Private columnFFONDEO As Global.System.Data.DataColumn
        
        Private columnHFONDEO As Global.System.Data.DataColumn
        
        Private columnFETF As Global.System.Data.DataColumn
        
        Private columnHETF As Global.System.Data.DataColumn
        
        Private columnFATRAQUE As Global.System.Data.DataColumn
        
        Private columnHATRAQUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BUQUESHISTORICO"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAISBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAISBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGISTROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGISTRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESLORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESLORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CALADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCARGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORIGENDESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGENDESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMMANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMMANIOBRISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMNAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FFONDEOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFONDEO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HFONDEOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHFONDEO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHATRAQUE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BUQUESHISTORICORow
            Get
                Return CType(Me.Rows(index),BUQUESHISTORICORow)
            End Get
        End Property
        
        Public Event BUQUESHISTORICORowChanging As BUQUESHISTORICORowChangeEventHandler
        
        Public Event BUQUESHISTORICORowChanged As BUQUESHISTORICORowChangeEventHandler
        
        Public Event BUQUESHISTORICORowDeleting As BUQUESHISTORICORowChangeEventHandler
        
        Public Event BUQUESHISTORICORowDeleted As BUQUESHISTORICORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBUQUESHISTORICORow(ByVal row As BUQUESHISTORICORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBUQUESHISTORICORow(ByVal VID As String, ByVal BUQUE As String, ByVal NOMBUQUE As String, ByVal FETA As String, ByVal HETA As String, ByVal PAISBUQUE As String, ByVal REGISTRO As String, ByVal ESLORA As String, ByVal CALADO As String, ByVal MUELLE As String, ByVal DC As String, ByVal DESCRIPCARGA As String, ByVal TONELADAS As String, ByVal ORIGENDESTINO As String, ByVal NOMMANIOBRISTA As String, ByVal NAVIERA As String, ByVal NOMNAVIERA As String, ByVal FFONDEO As String, ByVal HFONDEO As String, ByVal FETF As String, ByVal HETF As String, ByVal FATRAQUE As String, ByVal HATRAQUE As String) As BUQUESHISTORICORow
            Dim rowBUQUESHISTORICORow As BUQUESHISTORICORow = CType(Me.NewRow,BUQUESHISTORICORow)
            Dim columnValuesArray() As Object = New Object() {VID, BUQUE, NOMBUQUE, FETA, HETA, PAISBUQUE, REGISTRO, ESLORA, CALADO, MUELLE, DC, DESCRIPCARGA, TONELADAS, ORIGENDESTINO, NOMMANIOBRISTA, NAVIERA, NOMNAVIERA, FFONDEO, HFONDEO, FETF, HETF, FATRAQUE, HATRAQUE}
            rowBUQUESHISTORICORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBUQUESHISTORICORow)
            Return rowBUQUESHISTORICORow
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class BUQUESFONDEADOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMMANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMMANIOBRISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMNAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FFONDEOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFONDEO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HFONDEOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHFONDEO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAUSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAUSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMANIFIESTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMANIFIESTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TPLANEACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTPLANEACION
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BUQUESFONDEADOSRow
            Get
                Return CType(Me.Rows(index),BUQUESFONDEADOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBUQUESFONDEADOSRow(ByVal row As BUQUESFONDEADOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBUQUESFONDEADOSRow(ByVal VID As String, ByVal BUQUE As String, ByVal NOMBUQUE As String, ByVal FETA As String, ByVal HETA As String, ByVal PAISBUQUE As String, ByVal REGISTRO As String, ByVal ESLORA As String, ByVal CALADO As String, ByVal MUELLE As String, ByVal DC As String, ByVal DESCRIPCARGA As String, ByVal TONELADAS As String, ByVal ORIGENDESTINO As String, ByVal NOMMANIOBRISTA As String, ByVal NAVIERA As String, ByVal NOMNAVIERA As String, ByVal FFONDEO As String, ByVal HFONDEO As String, ByVal CAUSA As String, ByVal TMANIFIESTO As String, ByVal TPLANEACION As String) As BUQUESFONDEADOSRow
            Dim rowBUQUESFONDEADOSRow As BUQUESFONDEADOSRow = CType(Me.NewRow,BUQUESFONDEADOSRow)
            Dim columnValuesArray() As Object = New Object() {VID, BUQUE, NOMBUQUE, FETA, HETA, PAISBUQUE, REGISTRO, ESLORA, CALADO, MUELLE, DC, DESCRIPCARGA, TONELADAS, ORIGENDESTINO, NOMMANIOBRISTA, NAVIERA, NOMNAVIERA, FFONDEO, HFONDEO, CAUSA, TMANIFIESTO, TPLANEACION}
            rowBUQUESFONDEADOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBUQUESFONDEADOSRow)
            Return rowBUQUESFONDEADOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BUQUESFONDEADOSDataTable = CType(MyBase.Clone,BUQUESFONDEADOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BUQUESFONDEADOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVID = MyBase.Columns("VID")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnNOMBUQUE = MyBase.Columns("NOMBUQUE")
            Me.columnFETA = MyBase.Columns("FETA")
            Me.columnHETA = MyBase.Columns("HETA")
            Me.columnPAISBUQUE = MyBase.Columns("PAISBUQUE")
            Me.columnREGISTRO = MyBase.Columns("REGISTRO")
            Me.columnESLORA = MyBase.Columns("ESLORA")
            Me.columnCALADO = MyBase.Columns("CALADO")
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnDC = MyBase.Columns("DC")
            Me.columnDESCRIPCARGA = MyBase.Columns("DESCRIPCARGA")
            Me.columnTONELADAS = MyBase.Columns("TONELADAS")
            Me.columnORIGENDESTINO = MyBase.Columns("ORIGENDESTINO")
            Me.columnNOMMANIOBRISTA = MyBase.Columns("NOMMANIOBRISTA")
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
            Me.columnNOMNAVIERA = MyBase.Columns("NOMNAVIERA")
            Me.columnFFONDEO = MyBase.Columns("FFONDEO")
            Me.columnHFONDEO = MyBase.Columns("HFONDEO")
            Me.columnCAUSA = MyBase.Columns("CAUSA")
            Me.columnTMANIFIESTO = MyBase.Columns("TMANIFIESTO")
            Me.columnTPLANEACION = MyBase.Columns("TPLANEACION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnNOMBUQUE = New Global.System.Data.DataColumn("NOMBUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBUQUE)
            Me.columnFETA = New Global.System.Data.DataColumn("FETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFETA)
            Me.columnHETA = New Global.System.Data.DataColumn("HETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHETA)
            Me.columnPAISBUQUE = New Global.System.Data.DataColumn("PAISBUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAISBUQUE)
            Me.columnREGISTRO = New Global.System.Data.DataColumn("REGISTRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGISTRO)
            Me.columnESLORA = New Global.System.Data.DataColumn("ESLORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESLORA)
            Me.columnCALADO = New Global.System.Data.DataColumn("CALADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALADO)
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnDC = New Global.System.Data.DataColumn("DC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDC)
            Me.columnDESCRIPCARGA = New Global.System.Data.DataColumn("DESCRIPCARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCARGA)
            Me.columnTONELADAS = New Global.System.Data.DataColumn("TONELADAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONELADAS)
            Me.columnORIGENDESTINO = New Global.System.Data.DataColumn("ORIGENDESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGENDESTINO)
            Me.columnNOMMANIOBRISTA = New Global.System.Data.DataColumn("NOMMANIOBRISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMMANIOBRISTA)
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
            Me.columnNOMNAVIERA = New Global.System.Data.DataColumn("NOMNAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMNAVIERA)
            Me.columnFFONDEO = New Global.System.Data.DataColumn("FFONDEO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFONDEO)
            Me.columnHFONDEO = New Global.System.Data.DataColumn("HFONDEO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHFONDEO)
            Me.columnCAUSA = New Global.System.Data.DataColumn("CAUSA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAUSA)
            Me.columnTMANIFIESTO = New Global.System.Data.DataColumn("TMANIFIESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMANIFIESTO)
            Me.columnTPLANEACION = New Global.System.Data.DataColumn("TPLANEACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTPLANEACION)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBUQUESFONDEADOSRow() As BUQUESFONDEADOSRow
            Return CType(Me.NewRow,BUQUESFONDEADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BUQUESFONDEADOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BUQUESFONDEADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BUQUESFONDEADOSRowChanged(Me, New BUQUESFONDEADOSRowChangeEvent(CType(e.Row,BUQUESFONDEADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BUQUESFONDEADOSRowChanging(Me, New BUQUESFONDEADOSRowChangeEvent(CType(e.Row,BUQUESFONDEADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BUQUESFONDEADOSRowDeleted(Me, New BUQUESFONDEADOSRowChangeEvent(CType(e.Row,BUQUESFONDEADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BUQUESFONDEADOSRowDeleting(Me, New BUQUESFONDEADOSRowChangeEvent(CType(e.Row,BUQUESFONDEADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBUQUESFONDEADOSRow(ByVal row As BUQUESFONDEADOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Catalogos = New Catalogos
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BUQUESFONDEADOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
