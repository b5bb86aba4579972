Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DS_docfirma
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AGENTE_ADUANALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_docfirma = New DS_docfirma()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AGENTE_ADUANALDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class AUTORIZACION_RECINTODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFOLIO_DE_INGRESO As Global.System.Data.DataColumn
        
        Private columnAUTORIZADA_POR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AUTORIZACION RECINTO"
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
        Public ReadOnly Property AUTORIZADA_PORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUTORIZADA_POR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AUTORIZACION_RECINTORow
            Get
                Return CType(Me.Rows(index),AUTORIZACION_RECINTORow)
            End Get
        End Property
        
        Public Event AUTORIZACION_RECINTORowChanging As AUTORIZACION_RECINTORowChangeEventHandler
        
        Public Event AUTORIZACION_RECINTORowChanged As AUTORIZACION_RECINTORowChangeEventHandler
        
        Public Event AUTORIZACION_RECINTORowDeleting As AUTORIZACION_RECINTORowChangeEventHandler
        
        Public Event AUTORIZACION_RECINTORowDeleted As AUTORIZACION_RECINTORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAUTORIZACION_RECINTORow(ByVal row As AUTORIZACION_RECINTORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAUTORIZACION_RECINTORow(ByVal parentENCABEZADORowByENCABEZADO_AUTORIZACION_RECINTO As ENCABEZADORow, ByVal AUTORIZADA_POR As String) As AUTORIZACION_RECINTORow
            Dim rowAUTORIZACION_RECINTORow As AUTORIZACION_RECINTORow = CType(Me.NewRow,AUTORIZACION_RECINTORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AUTORIZADA_POR}
            If (Not (parentENCABEZADORowByENCABEZADO_AUTORIZACION_RECINTO) Is Nothing) Then
                columnValuesArray(0) = parentENCABEZADORowByENCABEZADO_AUTORIZACION_RECINTO(4)
            End If
            rowAUTORIZACION_RECINTORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAUTORIZACION_RECINTORow)
            Return rowAUTORIZACION_RECINTORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AUTORIZACION_RECINTODataTable = CType(MyBase.Clone,AUTORIZACION_RECINTODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUTORIZACION_RECINTODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFOLIO_DE_INGRESO = MyBase.Columns("FOLIO DE INGRESO")
            Me.columnAUTORIZADA_POR = MyBase.Columns("AUTORIZADA POR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFOLIO_DE_INGRESO = New Global.System.Data.DataColumn("FOLIO DE INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "FOLIO_DE_INGRESO")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "FOLIO_DE_INGRESOColumn")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFOLIO_DE_INGRESO")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_UserColumnName", "FOLIO DE INGRESO")
            MyBase.Columns.Add(Me.columnFOLIO_DE_INGRESO)
            Me.columnAUTORIZADA_POR = New Global.System.Data.DataColumn("AUTORIZADA POR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUTORIZADA_POR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAUTORIZACION_RECINTORow() As AUTORIZACION_RECINTORow
            Return CType(Me.NewRow,AUTORIZACION_RECINTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AUTORIZACION_RECINTORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AUTORIZACION_RECINTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AUTORIZACION_RECINTORowChangedEvent) Is Nothing) Then
                RaiseEvent AUTORIZACION_RECINTORowChanged(Me, New AUTORIZACION_RECINTORowChangeEvent(CType(e.Row,AUTORIZACION_RECINTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AUTORIZACION_RECINTORowChangingEvent) Is Nothing) Then
                RaiseEvent AUTORIZACION_RECINTORowChanging(Me, New AUTORIZACION_RECINTORowChangeEvent(CType(e.Row,AUTORIZACION_RECINTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AUTORIZACION_RECINTORowDeletedEvent) Is Nothing) Then
                RaiseEvent AUTORIZACION_RECINTORowDeleted(Me, New AUTORIZACION_RECINTORowChangeEvent(CType(e.Row,AUTORIZACION_RECINTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AUTORIZACION_RECINTORowDeletingEvent) Is Nothing) Then
                RaiseEvent AUTORIZACION_RECINTORowDeleting(Me, New AUTORIZACION_RECINTORowChangeEvent(CType(e.Row,AUTORIZACION_RECINTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAUTORIZACION_RECINTORow(ByVal row As AUTORIZACION_RECINTORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_docfirma = New DS_docfirma()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AUTORIZACION_RECINTODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class DATOS_VEHICULODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDATOS_DELVEHICULO As Global.System.Data.DataColumn
        
        Private columnLINEA_TRANSPORTISTA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_DELCHOFER As Global.System.Data.DataColumn
        
        Private columnPLACAS As Global.System.Data.DataColumn
        
        Private columnNO_ECONOMICO As Global.System.Data.DataColumn
        
        Private columnNO_LICENCIA As Global.System.Data.DataColumn
        
        Private columnFOLIO_DE_INGRESO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DATOS VEHICULO"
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
        Public ReadOnly Property DATOS_DELVEHICULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATOS_DELVEHICULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINEA_TRANSPORTISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA_TRANSPORTISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_DELCHOFERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_DELCHOFER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLACASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NO_ECONOMICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_ECONOMICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NO_LICENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_LICENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FOLIO_DE_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_DE_INGRESO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DATOS_VEHICULORow
            Get
                Return CType(Me.Rows(index),DATOS_VEHICULORow)
            End Get
        End Property
        
        Public Event DATOS_VEHICULORowChanging As DATOS_VEHICULORowChangeEventHandler
        
        Public Event DATOS_VEHICULORowChanged As DATOS_VEHICULORowChangeEventHandler
        
        Public Event DATOS_VEHICULORowDeleting As DATOS_VEHICULORowChangeEventHandler
        
        Public Event DATOS_VEHICULORowDeleted As DATOS_VEHICULORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDATOS_VEHICULORow(ByVal row As DATOS_VEHICULORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDATOS_VEHICULORow(ByVal DATOS_DELVEHICULO As String, ByVal LINEA_TRANSPORTISTA As String, ByVal NOMBRE_DELCHOFER As String, ByVal PLACAS As String, ByVal NO_ECONOMICO As String, ByVal NO_LICENCIA As String, ByVal parentENCABEZADORowByENCABEZADO_DATOS_VEHICULO As ENCABEZADORow) As DATOS_VEHICULORow
            Dim rowDATOS_VEHICULORow As DATOS_VEHICULORow = CType(Me.NewRow,DATOS_VEHICULORow)
            Dim columnValuesArray() As Object = New Object() {DATOS_DELVEHICULO, LINEA_TRANSPORTISTA, NOMBRE_DELCHOFER, PLACAS, NO_ECONOMICO, NO_LICENCIA, Nothing}
            If (Not (parentENCABEZADORowByENCABEZADO_DATOS_VEHICULO) Is Nothing) Then
                columnValuesArray(6) = parentENCABEZADORowByENCABEZADO_DATOS_VEHICULO(4)
            End If
            rowDATOS_VEHICULORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDATOS_VEHICULORow)
            Return rowDATOS_VEHICULORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DATOS_VEHICULODataTable = CType(MyBase.Clone,DATOS_VEHICULODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DATOS_VEHICULODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDATOS_DELVEHICULO = MyBase.Columns("DATOS DELVEHICULO")
            Me.columnLINEA_TRANSPORTISTA = MyBase.Columns("LINEA TRANSPORTISTA")
            Me.columnNOMBRE_DELCHOFER = MyBase.Columns("NOMBRE DELCHOFER")
            Me.columnPLACAS = MyBase.Columns("PLACAS")
            Me.columnNO_ECONOMICO = MyBase.Columns("NO ECONOMICO")
            Me.columnNO_LICENCIA = MyBase.Columns("NO LICENCIA")
            Me.columnFOLIO_DE_INGRESO = MyBase.Columns("FOLIO DE INGRESO")
        End Sub
        
    End Class
    
End Class
