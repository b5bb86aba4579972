Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLECONTENEDORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLMULTIPLECONTENEDORRow(ByVal row As SOLMULTIPLECONTENEDORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLMULTIPLECONTENEDORRow( _
                    ByVal NidPadre As String,  _
                    ByVal Ptda As String,  _
                    ByVal Num_Cont As String,  _
                    ByVal Trafico As String,  _
                    ByVal Sello As String,  _
                    ByVal Tara As String,  _
                    ByVal Capacidad As String,  _
                    ByVal Estado As String,  _
                    ByVal TipoM3 As String,  _
                    ByVal Peso As String) As SOLMULTIPLECONTENEDORRow
            Dim rowSOLMULTIPLECONTENEDORRow As SOLMULTIPLECONTENEDORRow = CType(Me.NewRow,SOLMULTIPLECONTENEDORRow)
            Dim columnValuesArray() As Object = New Object() {NidPadre, Ptda, Num_Cont, Trafico, Sello, Tara, Capacidad, Estado, TipoM3, Peso}
            rowSOLMULTIPLECONTENEDORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLMULTIPLECONTENEDORRow)
            Return rowSOLMULTIPLECONTENEDORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLMULTIPLECONTENEDORDataTable = CType(MyBase.Clone,SOLMULTIPLECONTENEDORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLMULTIPLECONTENEDORDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNidPadre = MyBase.Columns("NidPadre")
            Me.columnPtda = MyBase.Columns("Ptda")
            Me.columnNum_Cont = MyBase.Columns("Num_Cont")
            Me.columnTrafico = MyBase.Columns("Trafico")
            Me.columnSello = MyBase.Columns("Sello")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnCapacidad = MyBase.Columns("Capacidad")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnTipoM3 = MyBase.Columns("TipoM3")
            Me.columnPeso = MyBase.Columns("Peso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNidPadre = New Global.System.Data.DataColumn("NidPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNidPadre)
            Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda)
            Me.columnNum_Cont = New Global.System.Data.DataColumn("Num_Cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Cont)
            Me.columnTrafico = New Global.System.Data.DataColumn("Trafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrafico)
            Me.columnSello = New Global.System.Data.DataColumn("Sello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSello)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnCapacidad = New Global.System.Data.DataColumn("Capacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapacidad)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnTipoM3 = New Global.System.Data.DataColumn("TipoM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoM3)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLMULTIPLECONTENEDORRow() As SOLMULTIPLECONTENEDORRow
            Return CType(Me.NewRow,SOLMULTIPLECONTENEDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLMULTIPLECONTENEDORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLMULTIPLECONTENEDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOLMULTIPLECONTENEDORRowChangedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLECONTENEDORRowChanged(Me, New SOLMULTIPLECONTENEDORRowChangeEvent(CType(e.Row,SOLMULTIPLECONTENEDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOLMULTIPLECONTENEDORRowChangingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLECONTENEDORRowChanging(Me, New SOLMULTIPLECONTENEDORRowChangeEvent(CType(e.Row,SOLMULTIPLECONTENEDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOLMULTIPLECONTENEDORRowDeletedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLECONTENEDORRowDeleted(Me, New SOLMULTIPLECONTENEDORRowChangeEvent(CType(e.Row,SOLMULTIPLECONTENEDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOLMULTIPLECONTENEDORRowDeletingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLECONTENEDORRowDeleting(Me, New SOLMULTIPLECONTENEDORRowChangeEvent(CType(e.Row,SOLMULTIPLECONTENEDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLMULTIPLECONTENEDORRow(ByVal row As SOLMULTIPLECONTENEDORRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_AuxDoctoSolicitudMultiple = New DS_AuxDoctoSolicitudMultiple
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
            attribute2.FixedValue = "SOLMULTIPLECONTENEDORDataTable"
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
    Partial Public Class SOLMULTIPLEVEHICULODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNidPadre As Global.System.Data.DataColumn
        
        Private columnPtda As Global.System.Data.DataColumn
        
        Private columnVin As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLMULTIPLEVEHICULO"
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
        Public ReadOnly Property NidPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNidPadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLEVEHICULORow
            Get
                Return CType(Me.Rows(index),SOLMULTIPLEVEHICULORow)
            End Get
        End Property
        
        Public Event SOLMULTIPLEVEHICULORowChanging As SOLMULTIPLEVEHICULORowChangeEventHandler
        
        Public Event SOLMULTIPLEVEHICULORowChanged As SOLMULTIPLEVEHICULORowChangeEventHandler
        
        Public Event SOLMULTIPLEVEHICULORowDeleting As SOLMULTIPLEVEHICULORowChangeEventHandler
        
        Public Event SOLMULTIPLEVEHICULORowDeleted As SOLMULTIPLEVEHICULORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLMULTIPLEVEHICULORow(ByVal row As SOLMULTIPLEVEHICULORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLMULTIPLEVEHICULORow( _
                    ByVal NidPadre As String,  _
                    ByVal Ptda As String,  _
                    ByVal Vin As String,  _
                    ByVal Marca As String,  _
                    ByVal Modelo As String,  _
                    ByVal Peso As String) As SOLMULTIPLEVEHICULORow
            Dim rowSOLMULTIPLEVEHICULORow As SOLMULTIPLEVEHICULORow = CType(Me.NewRow,SOLMULTIPLEVEHICULORow)
            Dim columnValuesArray() As Object = New Object() {NidPadre, Ptda, Vin, Marca, Modelo, Peso}
            rowSOLMULTIPLEVEHICULORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLMULTIPLEVEHICULORow)
            Return rowSOLMULTIPLEVEHICULORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLMULTIPLEVEHICULODataTable = CType(MyBase.Clone,SOLMULTIPLEVEHICULODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLMULTIPLEVEHICULODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNidPadre = MyBase.Columns("NidPadre")
            Me.columnPtda = MyBase.Columns("Ptda")
            Me.columnVin = MyBase.Columns("Vin")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnPeso = MyBase.Columns("Peso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNidPadre = New Global.System.Data.DataColumn("NidPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNidPadre)
            Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda)
            Me.columnVin = New Global.System.Data.DataColumn("Vin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVin)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLMULTIPLEVEHICULORow() As SOLMULTIPLEVEHICULORow
            Return CType(Me.NewRow,SOLMULTIPLEVEHICULORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLMULTIPLEVEHICULORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLMULTIPLEVEHICULORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOLMULTIPLEVEHICULORowChangedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULORowChanged(Me, New SOLMULTIPLEVEHICULORowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOLMULTIPLEVEHICULORowChangingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULORowChanging(Me, New SOLMULTIPLEVEHICULORowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOLMULTIPLEVEHICULORowDeletedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULORowDeleted(Me, New SOLMULTIPLEVEHICULORowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOLMULTIPLEVEHICULORowDeletingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULORowDeleting(Me, New SOLMULTIPLEVEHICULORowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLMULTIPLEVEHICULORow(ByVal row As SOLMULTIPLEVEHICULORow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
