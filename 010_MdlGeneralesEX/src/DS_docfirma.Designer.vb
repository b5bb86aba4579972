Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DS_docfirma
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRASLADOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFOLIO__DE_INGRESO As Global.System.Data.DataColumn
        
        Private columnDESDE_EL_RECINTO As Global.System.Data.DataColumn
        
        Private columnHASTA_EL_RECINTO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRASLADOS"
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
        Public ReadOnly Property FOLIO__DE_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO__DE_INGRESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESDE_EL_RECINTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESDE_EL_RECINTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HASTA_EL_RECINTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHASTA_EL_RECINTO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRASLADOSRow
            Get
                Return CType(Me.Rows(index),TRASLADOSRow)
            End Get
        End Property
        
        Public Event TRASLADOSRowChanging As TRASLADOSRowChangeEventHandler
        
        Public Event TRASLADOSRowChanged As TRASLADOSRowChangeEventHandler
        
        Public Event TRASLADOSRowDeleting As TRASLADOSRowChangeEventHandler
        
        Public Event TRASLADOSRowDeleted As TRASLADOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRASLADOSRow(ByVal row As TRASLADOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRASLADOSRow(ByVal parentENCABEZADORowByENCABEZADO_TRASLADOS As ENCABEZADORow, ByVal DESDE_EL_RECINTO As String, ByVal HASTA_EL_RECINTO As String) As TRASLADOSRow
            Dim rowTRASLADOSRow As TRASLADOSRow = CType(Me.NewRow,TRASLADOSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DESDE_EL_RECINTO, HASTA_EL_RECINTO}
            If (Not (parentENCABEZADORowByENCABEZADO_TRASLADOS) Is Nothing) Then
                columnValuesArray(0) = parentENCABEZADORowByENCABEZADO_TRASLADOS(4)
            End If
            rowTRASLADOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRASLADOSRow)
            Return rowTRASLADOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRASLADOSDataTable = CType(MyBase.Clone,TRASLADOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRASLADOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFOLIO__DE_INGRESO = MyBase.Columns("FOLIO  DE INGRESO")
            Me.columnDESDE_EL_RECINTO = MyBase.Columns("DESDE EL RECINTO")
            Me.columnHASTA_EL_RECINTO = MyBase.Columns("HASTA EL RECINTO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFOLIO__DE_INGRESO = New Global.System.Data.DataColumn("FOLIO  DE INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO__DE_INGRESO)
            Me.columnDESDE_EL_RECINTO = New Global.System.Data.DataColumn("DESDE EL RECINTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESDE_EL_RECINTO)
            Me.columnHASTA_EL_RECINTO = New Global.System.Data.DataColumn("HASTA EL RECINTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHASTA_EL_RECINTO)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRASLADOSRow() As TRASLADOSRow
            Return CType(Me.NewRow,TRASLADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRASLADOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRASLADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRASLADOSRowChangedEvent) Is Nothing) Then
                RaiseEvent TRASLADOSRowChanged(Me, New TRASLADOSRowChangeEvent(CType(e.Row,TRASLADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRASLADOSRowChangingEvent) Is Nothing) Then
                RaiseEvent TRASLADOSRowChanging(Me, New TRASLADOSRowChangeEvent(CType(e.Row,TRASLADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRASLADOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRASLADOSRowDeleted(Me, New TRASLADOSRowChangeEvent(CType(e.Row,TRASLADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRASLADOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRASLADOSRowDeleting(Me, New TRASLADOSRowChangeEvent(CType(e.Row,TRASLADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRASLADOSRow(ByVal row As TRASLADOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_docfirma = New DS_docfirma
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
            attribute2.FixedValue = "TRASLADOSDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AGENTE_ADUANALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFOLIO_DE_INGRESO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_AGENTE_ADUANAL As Global.System.Data.DataColumn
        
        Private columnPATENTE As Global.System.Data.DataColumn
        
        Private columnRFC_AGENTE_ADUANAL As Global.System.Data.DataColumn
        
        Private columnREPRESENTANTE_AGENTE_ADUANAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AGENTE ADUANAL"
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
        Public ReadOnly Property FOLIO_DE_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_DE_INGRESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_AGENTE_ADUANALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_AGENTE_ADUANAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PATENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFC_AGENTE_ADUANALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC_AGENTE_ADUANAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REPRESENTANTE_AGENTE_ADUANALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPRESENTANTE_AGENTE_ADUANAL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AGENTE_ADUANALRow
            Get
                Return CType(Me.Rows(index),AGENTE_ADUANALRow)
            End Get
        End Property
        
        Public Event AGENTE_ADUANALRowChanging As AGENTE_ADUANALRowChangeEventHandler
        
        Public Event AGENTE_ADUANALRowChanged As AGENTE_ADUANALRowChangeEventHandler
        
        Public Event AGENTE_ADUANALRowDeleting As AGENTE_ADUANALRowChangeEventHandler
        
        Public Event AGENTE_ADUANALRowDeleted As AGENTE_ADUANALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAGENTE_ADUANALRow(ByVal row As AGENTE_ADUANALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAGENTE_ADUANALRow(ByVal parentENCABEZADORowByENCABEZADO_AGENTE_ADUANAL As ENCABEZADORow, ByVal NOMBRE_AGENTE_ADUANAL As String, ByVal PATENTE As String, ByVal RFC_AGENTE_ADUANAL As String, ByVal REPRESENTANTE_AGENTE_ADUANAL As String) As AGENTE_ADUANALRow
            Dim rowAGENTE_ADUANALRow As AGENTE_ADUANALRow = CType(Me.NewRow,AGENTE_ADUANALRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NOMBRE_AGENTE_ADUANAL, PATENTE, RFC_AGENTE_ADUANAL, REPRESENTANTE_AGENTE_ADUANAL}
            If (Not (parentENCABEZADORowByENCABEZADO_AGENTE_ADUANAL) Is Nothing) Then
                columnValuesArray(0) = parentENCABEZADORowByENCABEZADO_AGENTE_ADUANAL(4)
            End If
            rowAGENTE_ADUANALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAGENTE_ADUANALRow)
            Return rowAGENTE_ADUANALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AGENTE_ADUANALDataTable = CType(MyBase.Clone,AGENTE_ADUANALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AGENTE_ADUANALDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFOLIO_DE_INGRESO = MyBase.Columns("FOLIO DE INGRESO")
            Me.columnNOMBRE_AGENTE_ADUANAL = MyBase.Columns("NOMBRE AGENTE ADUANAL")
            Me.columnPATENTE = MyBase.Columns("PATENTE")
            Me.columnRFC_AGENTE_ADUANAL = MyBase.Columns("RFC AGENTE ADUANAL")
            Me.columnREPRESENTANTE_AGENTE_ADUANAL = MyBase.Columns("REPRESENTANTE AGENTE ADUANAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFOLIO_DE_INGRESO = New Global.System.Data.DataColumn("FOLIO DE INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "FOLIO_DE_INGRESO")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "FOLIO_DE_INGRESOColumn")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFOLIO_DE_INGRESO")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_UserColumnName", "FOLIO DE INGRESO")
            MyBase.Columns.Add(Me.columnFOLIO_DE_INGRESO)
            Me.columnNOMBRE_AGENTE_ADUANAL = New Global.System.Data.DataColumn("NOMBRE AGENTE ADUANAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_AGENTE_ADUANAL)
            Me.columnPATENTE = New Global.System.Data.DataColumn("PATENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATENTE)
            Me.columnRFC_AGENTE_ADUANAL = New Global.System.Data.DataColumn("RFC AGENTE ADUANAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC_AGENTE_ADUANAL)
            Me.columnREPRESENTANTE_AGENTE_ADUANAL = New Global.System.Data.DataColumn("REPRESENTANTE AGENTE ADUANAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPRESENTANTE_AGENTE_ADUANAL)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAGENTE_ADUANALRow() As AGENTE_ADUANALRow
            Return CType(Me.NewRow,AGENTE_ADUANALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AGENTE_ADUANALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AGENTE_ADUANALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AGENTE_ADUANALRowChangedEvent) Is Nothing) Then
                RaiseEvent AGENTE_ADUANALRowChanged(Me, New AGENTE_ADUANALRowChangeEvent(CType(e.Row,AGENTE_ADUANALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AGENTE_ADUANALRowChangingEvent) Is Nothing) Then
                RaiseEvent AGENTE_ADUANALRowChanging(Me, New AGENTE_ADUANALRowChangeEvent(CType(e.Row,AGENTE_ADUANALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AGENTE_ADUANALRowDeletedEvent) Is Nothing) Then
                RaiseEvent AGENTE_ADUANALRowDeleted(Me, New AGENTE_ADUANALRowChangeEvent(CType(e.Row,AGENTE_ADUANALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AGENTE_ADUANALRowDeletingEvent) Is Nothing) Then
                RaiseEvent AGENTE_ADUANALRowDeleting(Me, New AGENTE_ADUANALRowChangeEvent(CType(e.Row,AGENTE_ADUANALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAGENTE_ADUANALRow(ByVal row As AGENTE_ADUANALRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
