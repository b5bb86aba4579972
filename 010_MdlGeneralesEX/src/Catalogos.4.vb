' Option Compare Text makes the String comparisons in this file case-insensitive, including the
' Locale and Namespace checks in the copying constructor. The file holds part of a typed DataSet's
' table classes. Each table creates its string columns once in InitClass and keeps them in fields;
' after deserialization or cloning, InitVars finds the same columns again by name. Rows are always
' made through NewRow and then NewRowFromBuilder, so every row is the typed class. The overridden
' row events call the base first and then raise typed events. GetTypedTableSchema builds the XML
' schema type for a table and registers the DataSet schema in the caller's set, unless a
' byte-identical copy is already there.
Option Compare Text

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMP_REMOLCADORESDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Builds the three string columns and adds them in this order, which fixes their ItemArray
        ''' positions (NID 0, NOMBRE 1, RECINTO 2). The fields keep the column objects so typed
        ''' accessors need no lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNID = New Global.System.Data.DataColumn("NID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNID)
            Me.columnNOMBRE = New Global.System.Data.DataColumn("NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE)
            Me.columnRECINTO = New Global.System.Data.DataColumn("RECINTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECINTO)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema. The cast cannot fail because NewRow
        ''' builds rows through NewRowFromBuilder. The row is not in Rows until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMP_REMOLCADORESRow() As EMP_REMOLCADORESRow
            Return CType(Me.NewRow,EMP_REMOLCADORESRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this every time it needs a row object, including while loading data, so
        ''' every row in this table is an EMP_REMOLCADORESRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMP_REMOLCADORESRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table holds, so rows and row arrays it
        ''' creates match the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMP_REMOLCADORESRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the plain RowChanged event fire before the
        ''' typed one. The Nothing check skips building event args when no one has subscribed. The
        ''' cast of e.Row holds because every row comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMP_REMOLCADORESRowChangedEvent) Is Nothing) Then
                RaiseEvent EMP_REMOLCADORESRowChanged(Me, New EMP_REMOLCADORESRowChangeEvent(CType(e.Row,EMP_REMOLCADORESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed. An exception thrown by a typed handler here reaches
        ''' the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMP_REMOLCADORESRowChangingEvent) Is Nothing) Then
                RaiseEvent EMP_REMOLCADORESRowChanging(Me, New EMP_REMOLCADORESRowChangeEvent(CType(e.Row,EMP_REMOLCADORESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the event after a row is marked deleted. e.Row is still the typed row,
        ''' in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMP_REMOLCADORESRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMP_REMOLCADORESRowDeleted(Me, New EMP_REMOLCADORESRowChangeEvent(CType(e.Row,EMP_REMOLCADORESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the event raised before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMP_REMOLCADORESRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMP_REMOLCADORESRowDeleting(Me, New EMP_REMOLCADORESRowChangeEvent(CType(e.Row,EMP_REMOLCADORESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection altogether instead of marking it
        ''' Deleted, so no pending deletion is left for a later update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMP_REMOLCADORESRow(ByVal row As EMP_REMOLCADORESRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the class's XmlSchemaProviderAttribute, so XML serialization calls it to
        ''' describe the table. The type it returns allows any XSD-namespace elements followed by
        ''' one diffgram element, and carries two fixed attributes. As a side effect, the DataSet's
        ''' own schema is placed into xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new Catalogos is made only to read its Namespace and its serializable schema. No
            ' data from it is used.
            Dim ds As Catalogos = New Catalogos()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets zero or more schema elements
            ' appear, which amounts to an unbounded count.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the serialized type to the DataSet's namespace, so a reader can
            ' match it to the right typed class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EMP_REMOLCADORESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this target namespace does the code check
            ' them for a duplicate. Otherwise it goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once into s1. Each candidate schema is then written into
                    ' s2 and compared with it byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps no bytes left over from an earlier,
                        ' longer candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule out a match cheaply. Both positions are reset
                        ' because Write leaves each stream at its end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty body is intended: the condition itself reads one byte from
                            ' each stream and advances both. With 10-byte streams that all match,
                            ' s1.Position reaches 10 and the loop ends. If byte 4 differs, the
                            ' loop stops with s1.Position at 5.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in xs. Returning here keeps the same schema from
                            ' being added twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none of them is byte-identical.
            ' The DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BUQUESPROGRAMADOSPORIDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These 24 fields hold the table's columns. InitClass sets them for a new table; InitVars
        ''' sets them again by name after deserialization or Clone. Every typed accessor and row
        ''' property relies on them pointing at this table's own columns.
        ''' </summary>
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
        
        Private columnNIDMUELLE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap the column creation, so the table is completely built before
        ''' initialization ends.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BUQUESPROGRAMADOSPORID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from another table without creating columns or calling InitVars.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
        ''' table's DataSet; otherwise this table keeps its defaults and can take them from the
        ''' DataSet it joins. The source table must belong to a DataSet, because table.DataSet is
        ''' dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, and under Option Compare Text that
            ' comparison is case-insensitive.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data. InitVars
        ''' must follow it, or every column field would stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field cached by InitClass or InitVars. It is Nothing if
        ''' that column name was missing when InitVars ran.
        ''' </summary>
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDMUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDMUELLE
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same value as Rows.Count. Browsable(false) keeps it out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count-1 fails in Rows(index), and the
        ''' cast holds because every row is built by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BUQUESPROGRAMADOSPORIDRow
            Get
                Return CType(Me.Rows(index),BUQUESPROGRAMADOSPORIDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the overrides below, and only when a handler is
        ''' attached.
        ''' </summary>
        Public Event BUQUESPROGRAMADOSPORIDRowChanging As BUQUESPROGRAMADOSPORIDRowChangeEventHandler
        
        Public Event BUQUESPROGRAMADOSPORIDRowChanged As BUQUESPROGRAMADOSPORIDRowChangeEventHandler
        
        Public Event BUQUESPROGRAMADOSPORIDRowDeleting As BUQUESPROGRAMADOSPORIDRowChangeEventHandler
        
        Public Event BUQUESPROGRAMADOSPORIDRowDeleted As BUQUESPROGRAMADOSPORIDRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made earlier by NewBUQUESPROGRAMADOSPORIDRow. The row must still be detached
        ''' and belong to this table's schema for Rows.Add to accept it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBUQUESPROGRAMADOSPORIDRow(ByVal row As BUQUESPROGRAMADOSPORIDRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, and returns the attached row. The arguments
        ''' are matched to columns by position, not by name, so their order must follow InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBUQUESPROGRAMADOSPORIDRow( _
                    ByVal VID As String,  _
                    ByVal BUQUE As String,  _
                    ByVal NOMBUQUE As String,  _
                    ByVal FETA As String,  _
                    ByVal HETA As String,  _
                    ByVal PAISBUQUE As String,  _
                    ByVal REGISTRO As String,  _
                    ByVal ESLORA As String,  _
                    ByVal CALADO As String,  _
                    ByVal MUELLE As String,  _
                    ByVal DC As String,  _
                    ByVal DESCRIPCARGA As String,  _
                    ByVal TONELADAS As String,  _
                    ByVal ORIGENDESTINO As String,  _
                    ByVal NOMMANIOBRISTA As String,  _
                    ByVal NAVIERA As String,  _
                    ByVal NOMNAVIERA As String,  _
                    ByVal FFONDEO As String,  _
                    ByVal HFONDEO As String,  _
                    ByVal FETF As String,  _
                    ByVal HETF As String,  _
                    ByVal FATRAQUE As String,  _
                    ByVal HATRAQUE As String,  _
                    ByVal NIDMUELLE As String) As BUQUESPROGRAMADOSPORIDRow
            Dim rowBUQUESPROGRAMADOSPORIDRow As BUQUESPROGRAMADOSPORIDRow = CType(Me.NewRow,BUQUESPROGRAMADOSPORIDRow)
            ' The array order mirrors InitClass: VID goes into column 0, FETF into column 19 and
            ' NIDMUELLE into column 23. Reordering the columns without reordering this array would
            ' put values in the wrong fields.
            Dim columnValuesArray() As Object = New Object() {VID, BUQUE, NOMBUQUE, FETA, HETA, PAISBUQUE, REGISTRO, ESLORA, CALADO, MUELLE, DC, DESCRIPCARGA, TONELADAS, ORIGENDESTINO, NOMMANIOBRISTA, NAVIERA, NOMNAVIERA, FFONDEO, HFONDEO, FETF, HETF, FATRAQUE, HATRAQUE, NIDMUELLE}
            rowBUQUESPROGRAMADOSPORIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBUQUESPROGRAMADOSPORIDRow)
            Return rowBUQUESPROGRAMADOSPORIDRow
        End Function
        
        ''' <summary>
        ''' Hands out the plain Rows enumerator, so For Each over the table yields Object items that
        ''' the caller must cast to the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' points the clone's fields at its own columns instead of this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BUQUESPROGRAMADOSPORIDDataTable = CType(MyBase.Clone,BUQUESPROGRAMADOSPORIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new empty instance, such as during Clone.
        ''' Returning the typed class is what lets the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BUQUESPROGRAMADOSPORIDDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing collection. A missing name leaves its field
        ''' Nothing rather than throwing, so errors show up later when the typed accessors are used.
        ''' </summary>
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
            Me.columnFETF = MyBase.Columns("FETF")
            Me.columnHETF = MyBase.Columns("HETF")
            Me.columnFATRAQUE = MyBase.Columns("FATRAQUE")
            Me.columnHATRAQUE = MyBase.Columns("HATRAQUE")
            Me.columnNIDMUELLE = MyBase.Columns("NIDMUELLE")
        End Sub
        
        ''' <summary>
        ''' Creates the 24 columns, all typed as String, in a fixed order that sets the ItemArray
        ''' positions AddBUQUESPROGRAMADOSPORIDRow depends on. Only the default constructor calls
        ''' it; the deserialization path uses InitVars instead.
        ''' </summary>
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
            Me.columnFETF = New Global.System.Data.DataColumn("FETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFETF)
            Me.columnHETF = New Global.System.Data.DataColumn("HETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHETF)
            Me.columnFATRAQUE = New Global.System.Data.DataColumn("FATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATRAQUE)
            Me.columnHATRAQUE = New Global.System.Data.DataColumn("HATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHATRAQUE)
            Me.columnNIDMUELLE = New Global.System.Data.DataColumn("NIDMUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDMUELLE)
            ' Only the captions change. ColumnName stays FETF and HETF, so lookups by name,
            ' InitVars and XML still use the original names, while bound UI shows the captions.
            Me.columnFETF.Caption = "TMANIFIESTO"
            Me.columnHETF.Caption = "TPLANEACION"
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. The caller fills it and passes it to
        ''' AddBUQUESPROGRAMADOSPORIDRow, since creating it does not add it to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBUQUESPROGRAMADOSPORIDRow() As BUQUESPROGRAMADOSPORIDRow
            Return CType(Me.NewRow,BUQUESPROGRAMADOSPORIDRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates, whether new or loaded, is built here as a
        ''' BUQUESPROGRAMADOSPORIDRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BUQUESPROGRAMADOSPORIDRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets the base DataTable build arrays and rows of the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BUQUESPROGRAMADOSPORIDRow)
        End Function
        
        ''' <summary>
        ''' The base handlers fire first, and then the typed event fires if it has subscribers. The
        ''' cast of e.Row is valid because all rows come from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BUQUESPROGRAMADOSPORIDRowChangedEvent) Is Nothing) Then
                RaiseEvent BUQUESPROGRAMADOSPORIDRowChanged(Me, New BUQUESPROGRAMADOSPORIDRowChangeEvent(CType(e.Row,BUQUESPROGRAMADOSPORIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception from a typed handler reaches the
        ''' caller that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BUQUESPROGRAMADOSPORIDRowChangingEvent) Is Nothing) Then
                RaiseEvent BUQUESPROGRAMADOSPORIDRowChanging(Me, New BUQUESPROGRAMADOSPORIDRowChangeEvent(CType(e.Row,BUQUESPROGRAMADOSPORIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked Deleted. The row passed along is still the typed instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BUQUESPROGRAMADOSPORIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent BUQUESPROGRAMADOSPORIDRowDeleted(Me, New BUQUESPROGRAMADOSPORIDRowChangeEvent(CType(e.Row,BUQUESPROGRAMADOSPORIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked Deleted, using the same base-first order as the other
        ''' overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BUQUESPROGRAMADOSPORIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent BUQUESPROGRAMADOSPORIDRowDeleting(Me, New BUQUESPROGRAMADOSPORIDRowChangeEvent(CType(e.Row,BUQUESPROGRAMADOSPORIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows entirely rather than marking it Deleted, so no pending
        ''' deletion is left for a later update to process.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBUQUESPROGRAMADOSPORIDRow(ByVal row As BUQUESPROGRAMADOSPORIDRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
