Option Strict Off
Option Explicit On

Partial Public Class DS_doctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FORMATOUNICO_VEHICULOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnPtda As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnNombreMarca As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnNombreModelo As Global.System.Data.DataColumn
        
        Private columnVin As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFechaVigenciaDePoliza As Global.System.Data.DataColumn
        
        Private columnPoliza As Global.System.Data.DataColumn
        
        Private columnPlaca As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FORMATOUNICO_VEHICULOSRow
            Get
                Return CType(Me.Rows(index),FORMATOUNICO_VEHICULOSRow)
            End Get
        End Property
        
        Public Event FORMATOUNICO_VEHICULOSRowChanging As FORMATOUNICO_VEHICULOSRowChangeEventHandler
        
        Public Event FORMATOUNICO_VEHICULOSRowChanged As FORMATOUNICO_VEHICULOSRowChangeEventHandler
        
        Public Event FORMATOUNICO_VEHICULOSRowDeleting As FORMATOUNICO_VEHICULOSRowChangeEventHandler
        
        Public Event FORMATOUNICO_VEHICULOSRowDeleted As FORMATOUNICO_VEHICULOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICO_VEHICULOSRow(ByVal row As FORMATOUNICO_VEHICULOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICO_VEHICULOSRow( _
                    ByVal parentFORMATOUNICORowByFK_FORMATOUNICO_FORMATOUNICO_VEHICULOS As FORMATOUNICORow,  _
                    ByVal Ptda As String,  _
                    ByVal Marca As String,  _
                    ByVal NombreMarca As String,  _
                    ByVal Modelo As String,  _
                    ByVal NombreModelo As String,  _
                    ByVal Vin As String,  _
                    ByVal Folio As String,  _
                    ByVal FechaVigenciaDePoliza As String,  _
                    ByVal Poliza As String,  _
                    ByVal Placa As String,  _
                    ByVal Color As String,  _
                    ByVal Observaciones As String) As FORMATOUNICO_VEHICULOSRow
            Dim rowFORMATOUNICO_VEHICULOSRow As FORMATOUNICO_VEHICULOSRow = CType(Me.NewRow,FORMATOUNICO_VEHICULOSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ptda, Marca, NombreMarca, Modelo, NombreModelo, Vin, Folio, FechaVigenciaDePoliza, Poliza, Placa, Color, Observaciones}
            If (Not (parentFORMATOUNICORowByFK_FORMATOUNICO_FORMATOUNICO_VEHICULOS) Is Nothing) Then
                columnValuesArray(0) = parentFORMATOUNICORowByFK_FORMATOUNICO_FORMATOUNICO_VEHICULOS(0)
            End If
            rowFORMATOUNICO_VEHICULOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICO_VEHICULOSRow)
            Return rowFORMATOUNICO_VEHICULOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICO_VEHICULOSDataTable = CType(MyBase.Clone,FORMATOUNICO_VEHICULOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICO_VEHICULOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPtda = MyBase.Columns("Ptda")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnNombreMarca = MyBase.Columns("NombreMarca")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnNombreModelo = MyBase.Columns("NombreModelo")
            Me.columnVin = MyBase.Columns("Vin")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFechaVigenciaDePoliza = MyBase.Columns("FechaVigenciaDePoliza")
            Me.columnPoliza = MyBase.Columns("Poliza")
            Me.columnPlaca = MyBase.Columns("Placa")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnNombreMarca = New Global.System.Data.DataColumn("NombreMarca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreMarca)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnNombreModelo = New Global.System.Data.DataColumn("NombreModelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreModelo)
            Me.columnVin = New Global.System.Data.DataColumn("Vin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVin)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnFechaVigenciaDePoliza = New Global.System.Data.DataColumn("FechaVigenciaDePoliza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVigenciaDePoliza)
            Me.columnPoliza = New Global.System.Data.DataColumn("Poliza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoliza)
            Me.columnPlaca = New Global.System.Data.DataColumn("Placa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaca)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnPtda}, false))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICO_VEHICULOSRow() As FORMATOUNICO_VEHICULOSRow
            Return CType(Me.NewRow,FORMATOUNICO_VEHICULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICO_VEHICULOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICO_VEHICULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FORMATOUNICO_VEHICULOSRowChanged(Me, New FORMATOUNICO_VEHICULOSRowChangeEvent(CType(e.Row,FORMATOUNICO_VEHICULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FORMATOUNICO_VEHICULOSRowChanging(Me, New FORMATOUNICO_VEHICULOSRowChangeEvent(CType(e.Row,FORMATOUNICO_VEHICULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FORMATOUNICO_VEHICULOSRowDeleted(Me, New FORMATOUNICO_VEHICULOSRowChangeEvent(CType(e.Row,FORMATOUNICO_VEHICULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FORMATOUNICO_VEHICULOSRowDeleting(Me, New FORMATOUNICO_VEHICULOSRowChangeEvent(CType(e.Row,FORMATOUNICO_VEHICULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFORMATOUNICO_VEHICULOSRow(ByVal row As FORMATOUNICO_VEHICULOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_doctoFormatoUnico = New DS_doctoFormatoUnico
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
            attribute2.FixedValue = "FORMATOUNICO_VEHICULOSDataTable"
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
    Partial Public Class FORMATOUNICO_PERSONAL_ARCHIVODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnPersonalPtda As Global.System.Data.DataColumn
        
        Private columnNid As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnTipoDeArchivo As Global.System.Data.DataColumn
        
        Private columnNombreTipoDeArchivo As Global.System.Data.DataColumn
        
        Private columnArchivo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FORMATOUNICO_PERSONAL_ARCHIVO"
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
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonalPtdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonalPtda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreTipoDeArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTipoDeArchivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArchivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FORMATOUNICO_PERSONAL_ARCHIVORow
            Get
                Return CType(Me.Rows(index),FORMATOUNICO_PERSONAL_ARCHIVORow)
            End Get
        End Property
        
        Public Event FORMATOUNICO_PERSONAL_ARCHIVORowChanging As FORMATOUNICO_PERSONAL_ARCHIVORowChangeEventHandler
        
        Public Event FORMATOUNICO_PERSONAL_ARCHIVORowChanged As FORMATOUNICO_PERSONAL_ARCHIVORowChangeEventHandler
        
        Public Event FORMATOUNICO_PERSONAL_ARCHIVORowDeleting As FORMATOUNICO_PERSONAL_ARCHIVORowChangeEventHandler
        
        Public Event FORMATOUNICO_PERSONAL_ARCHIVORowDeleted As FORMATOUNICO_PERSONAL_ARCHIVORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICO_PERSONAL_ARCHIVORow(ByVal row As FORMATOUNICO_PERSONAL_ARCHIVORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICO_PERSONAL_ARCHIVORow(ByVal Codigo As String, ByVal PersonalPtda As String, ByVal Nid As String, ByVal Nombre As String, ByVal TipoDeArchivo As String, ByVal NombreTipoDeArchivo As String, ByVal Archivo As Byte()) As FORMATOUNICO_PERSONAL_ARCHIVORow
            Dim rowFORMATOUNICO_PERSONAL_ARCHIVORow As FORMATOUNICO_PERSONAL_ARCHIVORow = CType(Me.NewRow,FORMATOUNICO_PERSONAL_ARCHIVORow)
            Dim columnValuesArray() As Object = New Object() {Codigo, PersonalPtda, Nid, Nombre, TipoDeArchivo, NombreTipoDeArchivo, Archivo}
            rowFORMATOUNICO_PERSONAL_ARCHIVORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICO_PERSONAL_ARCHIVORow)
            Return rowFORMATOUNICO_PERSONAL_ARCHIVORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICO_PERSONAL_ARCHIVODataTable = CType(MyBase.Clone,FORMATOUNICO_PERSONAL_ARCHIVODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICO_PERSONAL_ARCHIVODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPersonalPtda = MyBase.Columns("PersonalPtda")
            Me.columnNid = MyBase.Columns("Nid")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnTipoDeArchivo = MyBase.Columns("TipoDeArchivo")
            Me.columnNombreTipoDeArchivo = MyBase.Columns("NombreTipoDeArchivo")
            Me.columnArchivo = MyBase.Columns("Archivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPersonalPtda = New Global.System.Data.DataColumn("PersonalPtda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonalPtda)
            Me.columnNid = New Global.System.Data.DataColumn("Nid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNid)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnTipoDeArchivo = New Global.System.Data.DataColumn("TipoDeArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeArchivo)
            Me.columnNombreTipoDeArchivo = New Global.System.Data.DataColumn("NombreTipoDeArchivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTipoDeArchivo)
            Me.columnArchivo = New Global.System.Data.DataColumn("Archivo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnPersonalPtda, Me.columnNid}, false))
            Me.columnCodigo.AllowDBNull = false
            Me.columnPersonalPtda.AllowDBNull = false
            Me.columnNid.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICO_PERSONAL_ARCHIVORow() As FORMATOUNICO_PERSONAL_ARCHIVORow
            Return CType(Me.NewRow,FORMATOUNICO_PERSONAL_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICO_PERSONAL_ARCHIVORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICO_PERSONAL_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FORMATOUNICO_PERSONAL_ARCHIVORowChanged(Me, New FORMATOUNICO_PERSONAL_ARCHIVORowChangeEvent(CType(e.Row,FORMATOUNICO_PERSONAL_ARCHIVORow), e.Action))
        End Sub
        
    End Class
    
End Class
