Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T902DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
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
            attribute2.FixedValue = "T902DataTable"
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
    Public Class T950DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTipoRegistro As Global.System.Data.DataColumn
        
        Private columnNumeroUnicoManifiesto As Global.System.Data.DataColumn
        
        Private columnConocimiento As Global.System.Data.DataColumn
        
        Private columnPuertoCargaDesc As Global.System.Data.DataColumn
        
        Private columnPaisPuertoCarga_Desc As Global.System.Data.DataColumn
        
        Private columnRecintoFiscalizado As Global.System.Data.DataColumn
        
        Private columnTipoConocimiento As Global.System.Data.DataColumn
        
        Private columnConocimientoReferencia As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T950"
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
        Public ReadOnly Property TipoRegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRegistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroUnicoManifiestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroUnicoManifiesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConocimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConocimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuertoCargaDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoCargaDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisPuertoCarga_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisPuertoCarga_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecintoFiscalizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecintoFiscalizado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoConocimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConocimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConocimientoReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConocimientoReferencia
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T950Row
            Get
                Return CType(Me.Rows(index),T950Row)
            End Get
        End Property
        
        Public Event T950RowChanging As T950RowChangeEventHandler
        
        Public Event T950RowChanged As T950RowChangeEventHandler
        
        Public Event T950RowDeleting As T950RowChangeEventHandler
        
        Public Event T950RowDeleted As T950RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT950Row(ByVal row As T950Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT950Row( _
                    ByVal TipoRegistro As String,  _
                    ByVal NumeroUnicoManifiesto As String,  _
                    ByVal Conocimiento As String,  _
                    ByVal PuertoCargaDesc As String,  _
                    ByVal PaisPuertoCarga_Desc As String,  _
                    ByVal RecintoFiscalizado As String,  _
                    ByVal TipoConocimiento As String,  _
                    ByVal ConocimientoReferencia As String) As T950Row
            Dim rowT950Row As T950Row = CType(Me.NewRow,T950Row)
            Dim columnValuesArray() As Object = New Object() {TipoRegistro, NumeroUnicoManifiesto, Conocimiento, PuertoCargaDesc, PaisPuertoCarga_Desc, RecintoFiscalizado, TipoConocimiento, ConocimientoReferencia}
            rowT950Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT950Row)
            Return rowT950Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByConocimiento(ByVal Conocimiento As String) As T950Row
            Return CType(Me.Rows.Find(New Object() {Conocimiento}),T950Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T950DataTable = CType(MyBase.Clone,T950DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T950DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTipoRegistro = MyBase.Columns("TipoRegistro")
            Me.columnNumeroUnicoManifiesto = MyBase.Columns("NumeroUnicoManifiesto")
            Me.columnConocimiento = MyBase.Columns("Conocimiento")
            Me.columnPuertoCargaDesc = MyBase.Columns("PuertoCargaDesc")
            Me.columnPaisPuertoCarga_Desc = MyBase.Columns("PaisPuertoCarga Desc")
            Me.columnRecintoFiscalizado = MyBase.Columns("RecintoFiscalizado")
            Me.columnTipoConocimiento = MyBase.Columns("TipoConocimiento")
            Me.columnConocimientoReferencia = MyBase.Columns("ConocimientoReferencia")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTipoRegistro = New Global.System.Data.DataColumn("TipoRegistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRegistro)
            Me.columnNumeroUnicoManifiesto = New Global.System.Data.DataColumn("NumeroUnicoManifiesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroUnicoManifiesto)
            Me.columnConocimiento = New Global.System.Data.DataColumn("Conocimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConocimiento)
            Me.columnPuertoCargaDesc = New Global.System.Data.DataColumn("PuertoCargaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoCargaDesc)
            Me.columnPaisPuertoCarga_Desc = New Global.System.Data.DataColumn("PaisPuertoCarga Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaisPuertoCarga_Desc)
            Me.columnRecintoFiscalizado = New Global.System.Data.DataColumn("RecintoFiscalizado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecintoFiscalizado)
            Me.columnTipoConocimiento = New Global.System.Data.DataColumn("TipoConocimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConocimiento)
            Me.columnConocimientoReferencia = New Global.System.Data.DataColumn("ConocimientoReferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConocimientoReferencia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnConocimiento}, true))
            Me.columnConocimiento.AllowDBNull = false
            Me.columnConocimiento.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewT950Row() As T950Row
            Return CType(Me.NewRow,T950Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T950Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T950Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T950RowChangedEvent) Is Nothing) Then
                RaiseEvent T950RowChanged(Me, New T950RowChangeEvent(CType(e.Row,T950Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T950RowChangingEvent) Is Nothing) Then
                RaiseEvent T950RowChanging(Me, New T950RowChangeEvent(CType(e.Row,T950Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T950RowDeletedEvent) Is Nothing) Then
                RaiseEvent T950RowDeleted(Me, New T950RowChangeEvent(CType(e.Row,T950Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T950RowDeletingEvent) Is Nothing) Then
                RaiseEvent T950RowDeleting(Me, New T950RowChangeEvent(CType(e.Row,T950Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveT950Row(ByVal row As T950Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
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
            attribute2.FixedValue = "T950DataTable"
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
    Partial Public Class T977DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTipoRegistro As Global.System.Data.DataColumn
        
        Private columnNumeroUnicoManifiesto As Global.System.Data.DataColumn
        
        Private columnConocimiento As Global.System.Data.DataColumn
        
        Private columnPuertoCargaDesc As Global.System.Data.DataColumn
        
        Private columnPaisPuertoCargaDesc As Global.System.Data.DataColumn
        
        Private columnSecuencia As Global.System.Data.DataColumn
        
        Private columnInformacionAdicional As Global.System.Data.DataColumn
        
        Private columnClaseDivisionMercancia As Global.System.Data.DataColumn
        
        Private columnNumeroNacionesUnidas As Global.System.Data.DataColumn
        
        Private columnContacto As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T977"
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
        Public ReadOnly Property TipoRegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRegistro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroUnicoManifiestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroUnicoManifiesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConocimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConocimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuertoCargaDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoCargaDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisPuertoCargaDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisPuertoCargaDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecuenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecuencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InformacionAdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformacionAdicional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaseDivisionMercanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaseDivisionMercancia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroNacionesUnidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroNacionesUnidas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContacto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T977Row
            Get
                Return CType(Me.Rows(index),T977Row)
            End Get
        End Property
        
        Public Event T977RowChanging As T977RowChangeEventHandler
        
        Public Event T977RowChanged As T977RowChangeEventHandler
        
        Public Event T977RowDeleting As T977RowChangeEventHandler
        
        Public Event T977RowDeleted As T977RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT977Row(ByVal row As T977Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT977Row( _
                    ByVal TipoRegistro As String,  _
                    ByVal NumeroUnicoManifiesto As String,  _
                    ByVal Conocimiento As String,  _
                    ByVal PuertoCargaDesc As String,  _
                    ByVal PaisPuertoCargaDesc As String,  _
                    ByVal Secuencia As String,  _
                    ByVal InformacionAdicional As String,  _
                    ByVal ClaseDivisionMercancia As String,  _
                    ByVal NumeroNacionesUnidas As String,  _
                    ByVal Contacto As String,  _
                    ByVal Nombre As String) As T977Row
            Dim rowT977Row As T977Row = CType(Me.NewRow,T977Row)
            Dim columnValuesArray() As Object = New Object() {TipoRegistro, NumeroUnicoManifiesto, Conocimiento, PuertoCargaDesc, PaisPuertoCargaDesc, Secuencia, InformacionAdicional, ClaseDivisionMercancia, NumeroNacionesUnidas, Contacto, Nombre}
            rowT977Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT977Row)
            Return rowT977Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByConocimientoSecuencia(ByVal Conocimiento As String, ByVal Secuencia As String) As T977Row
            Return CType(Me.Rows.Find(New Object() {Conocimiento, Secuencia}),T977Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T977DataTable = CType(MyBase.Clone,T977DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T977DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTipoRegistro = MyBase.Columns("TipoRegistro")
            Me.columnNumeroUnicoManifiesto = MyBase.Columns("NumeroUnicoManifiesto")
            Me.columnConocimiento = MyBase.Columns("Conocimiento")
            Me.columnPuertoCargaDesc = MyBase.Columns("PuertoCargaDesc")
            Me.columnPaisPuertoCargaDesc = MyBase.Columns("PaisPuertoCargaDesc")
            Me.columnSecuencia = MyBase.Columns("Secuencia")
            Me.columnInformacionAdicional = MyBase.Columns("InformacionAdicional")
            Me.columnClaseDivisionMercancia = MyBase.Columns("ClaseDivisionMercancia")
            Me.columnNumeroNacionesUnidas = MyBase.Columns("NumeroNacionesUnidas")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub
        
    End Class
    
End Class
