Partial Public Class DS_AuxDoctoSolicitudMultiple
	Inherits Global.System.Data.DataSet
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
	 Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
	Partial Public Class SOLMULTIPLERECTIFICADataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnNidPadre As Global.System.Data.DataColumn
		
		Private columnPtda As Global.System.Data.DataColumn
		
		Private columnFecha_rec As Global.System.Data.DataColumn
		
		Private columnObservaciones As Global.System.Data.DataColumn
		
		Private columnInfo_original As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "SOLMULTIPLERECTIFICA"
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
		Public ReadOnly Property Fecha_recColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnFecha_rec
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnObservaciones
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property Info_originalColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnInfo_original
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
		Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLERECTIFICARow
			Get
				Return CType(Me.Rows(index),SOLMULTIPLERECTIFICARow)
			End Get
		End Property
		
		Public Event SOLMULTIPLERECTIFICARowChanging As SOLMULTIPLERECTIFICARowChangeEventHandler
		
		Public Event SOLMULTIPLERECTIFICARowChanged As SOLMULTIPLERECTIFICARowChangeEventHandler
		
		Public Event SOLMULTIPLERECTIFICARowDeleting As SOLMULTIPLERECTIFICARowChangeEventHandler
		
		Public Event SOLMULTIPLERECTIFICARowDeleted As SOLMULTIPLERECTIFICARowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddSOLMULTIPLERECTIFICARow(ByVal row As SOLMULTIPLERECTIFICARow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddSOLMULTIPLERECTIFICARow(ByVal NidPadre As String, ByVal Ptda As String, ByVal Fecha_rec As String, ByVal Observaciones As String, ByVal Info_original As String) As SOLMULTIPLERECTIFICARow
			Dim rowSOLMULTIPLERECTIFICARow As SOLMULTIPLERECTIFICARow = CType(Me.NewRow,SOLMULTIPLERECTIFICARow)
			Dim columnValuesArray() As Object = New Object() {NidPadre, Ptda, Fecha_rec, Observaciones, Info_original}
			rowSOLMULTIPLERECTIFICARow.ItemArray = columnValuesArray
			Me.Rows.Add(rowSOLMULTIPLERECTIFICARow)
			Return rowSOLMULTIPLERECTIFICARow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As SOLMULTIPLERECTIFICADataTable = CType(MyBase.Clone,SOLMULTIPLERECTIFICADataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New SOLMULTIPLERECTIFICADataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnNidPadre = MyBase.Columns("NidPadre")
			Me.columnPtda = MyBase.Columns("Ptda")
			Me.columnFecha_rec = MyBase.Columns("Fecha_rec")
			Me.columnObservaciones = MyBase.Columns("Observaciones")
			Me.columnInfo_original = MyBase.Columns("Info_original")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnNidPadre = New Global.System.Data.DataColumn("NidPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnNidPadre)
			Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPtda)
			Me.columnFecha_rec = New Global.System.Data.DataColumn("Fecha_rec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnFecha_rec)
			Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnObservaciones)
			Me.columnInfo_original = New Global.System.Data.DataColumn("Info_original", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnInfo_original)
			Me.columnFecha_rec.Caption = "Fecha Rectificacion"
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewSOLMULTIPLERECTIFICARow() As SOLMULTIPLERECTIFICARow
			Return CType(Me.NewRow,SOLMULTIPLERECTIFICARow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New SOLMULTIPLERECTIFICARow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(SOLMULTIPLERECTIFICARow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.SOLMULTIPLERECTIFICARowChangedEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLERECTIFICARowChanged(Me, New SOLMULTIPLERECTIFICARowChangeEvent(CType(e.Row,SOLMULTIPLERECTIFICARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.SOLMULTIPLERECTIFICARowChangingEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLERECTIFICARowChanging(Me, New SOLMULTIPLERECTIFICARowChangeEvent(CType(e.Row,SOLMULTIPLERECTIFICARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.SOLMULTIPLERECTIFICARowDeletedEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLERECTIFICARowDeleted(Me, New SOLMULTIPLERECTIFICARowChangeEvent(CType(e.Row,SOLMULTIPLERECTIFICARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.SOLMULTIPLERECTIFICARowDeletingEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLERECTIFICARowDeleting(Me, New SOLMULTIPLERECTIFICARowChangeEvent(CType(e.Row,SOLMULTIPLERECTIFICARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemoveSOLMULTIPLERECTIFICARow(ByVal row As SOLMULTIPLERECTIFICARow)
			Me.Rows.Remove(row)
		End Sub
		
	End Class
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	Partial Public Class SOLMULTIPLEALMACENDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Public Event SOLMULTIPLEALMACENRowChanged As SOLMULTIPLEALMACENRowChangeEventHandler
		
		Public Event SOLMULTIPLEALMACENRowDeleting As SOLMULTIPLEALMACENRowChangeEventHandler
		
		Public Event SOLMULTIPLEALMACENRowDeleted As SOLMULTIPLEALMACENRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddSOLMULTIPLEALMACENRow(ByVal row As SOLMULTIPLEALMACENRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddSOLMULTIPLEALMACENRow(ByVal NidPadre As String, ByVal Ptda As String, ByVal Tipo_Mov As String, ByVal Cve_Concepto As String, ByVal Numero_Mov As String, ByVal Cantidad As String, ByVal Peso As String, ByVal Almacen As String, ByVal Area As String, ByVal Muelle As String, ByVal Maniobrista As String, ByVal Nombre_Almacen As String, ByVal Nombre_Area As String, ByVal Nombre_Muelle As String, ByVal Nombre_Maniobrista As String, ByVal Procesado As String) As SOLMULTIPLEALMACENRow
			Dim rowSOLMULTIPLEALMACENRow As SOLMULTIPLEALMACENRow = CType(Me.NewRow,SOLMULTIPLEALMACENRow)
			Dim columnValuesArray() As Object = New Object() {NidPadre, Ptda, Tipo_Mov, Cve_Concepto, Numero_Mov, Cantidad, Peso, Almacen, Area, Muelle, Maniobrista, Nombre_Almacen, Nombre_Area, Nombre_Muelle, Nombre_Maniobrista, Procesado}
			rowSOLMULTIPLEALMACENRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowSOLMULTIPLEALMACENRow)
			Return rowSOLMULTIPLEALMACENRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As SOLMULTIPLEALMACENDataTable = CType(MyBase.Clone,SOLMULTIPLEALMACENDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New SOLMULTIPLEALMACENDataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnNidPadre = MyBase.Columns("NidPadre")
			Me.columnPtda = MyBase.Columns("Ptda")
			Me.columnTipo_Mov = MyBase.Columns("Tipo_Mov")
			Me.columnCve_Concepto = MyBase.Columns("Cve_Concepto")
			Me.columnNumero_Mov = MyBase.Columns("Numero_Mov")
			Me.columnCantidad = MyBase.Columns("Cantidad")
			Me.columnPeso = MyBase.Columns("Peso")
			Me.columnAlmacen = MyBase.Columns("Almacen")
			Me.columnArea = MyBase.Columns("Area")
			Me.columnMuelle = MyBase.Columns("Muelle")
			Me.columnManiobrista = MyBase.Columns("Maniobrista")
			Me.columnNombre_Almacen = MyBase.Columns("Nombre_Almacen")
			Me.columnNombre_Area = MyBase.Columns("Nombre_Area")
			Me.columnNombre_Muelle = MyBase.Columns("Nombre_Muelle")
			Me.columnNombre_Maniobrista = MyBase.Columns("Nombre_Maniobrista")
			Me.columnProcesado = MyBase.Columns("Procesado")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnNidPadre = New Global.System.Data.DataColumn("NidPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnNidPadre)
			Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPtda)
			Me.columnTipo_Mov = New Global.System.Data.DataColumn("Tipo_Mov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnTipo_Mov)
			Me.columnCve_Concepto = New Global.System.Data.DataColumn("Cve_Concepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCve_Concepto)
			Me.columnNumero_Mov = New Global.System.Data.DataColumn("Numero_Mov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnNumero_Mov)
			Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCantidad)
			Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPeso)
			Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnAlmacen)
			Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnArea)
			Me.columnMuelle = New Global.System.Data.DataColumn("Muelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnMuelle)
			Me.columnManiobrista = New Global.System.Data.DataColumn("Maniobrista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnManiobrista)
			Me.columnNombre_Almacen = New Global.System.Data.DataColumn("Nombre_Almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnNombre_Almacen)
			Me.columnNombre_Area = New Global.System.Data.DataColumn("Nombre_Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnNombre_Area)
			Me.columnNombre_Muelle = New Global.System.Data.DataColumn("Nombre_Muelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnNombre_Muelle)
			Me.columnNombre_Maniobrista = New Global.System.Data.DataColumn("Nombre_Maniobrista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnNombre_Maniobrista)
			Me.columnProcesado = New Global.System.Data.DataColumn("Procesado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnProcesado)
			Me.columnNombre_Almacen.Caption = "Nombre Almacen"
			Me.columnNombre_Area.Caption = "Nombre Area"
			Me.columnNombre_Muelle.Caption = "Nombre Muelle"
			Me.columnNombre_Maniobrista.Caption = "Nombre Maniobrista"
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewSOLMULTIPLEALMACENRow() As SOLMULTIPLEALMACENRow
			Return CType(Me.NewRow,SOLMULTIPLEALMACENRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New SOLMULTIPLEALMACENRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(SOLMULTIPLEALMACENRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.SOLMULTIPLEALMACENRowChangedEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLEALMACENRowChanged(Me, New SOLMULTIPLEALMACENRowChangeEvent(CType(e.Row,SOLMULTIPLEALMACENRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.SOLMULTIPLEALMACENRowChangingEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLEALMACENRowChanging(Me, New SOLMULTIPLEALMACENRowChangeEvent(CType(e.Row,SOLMULTIPLEALMACENRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.SOLMULTIPLEALMACENRowDeletedEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLEALMACENRowDeleted(Me, New SOLMULTIPLEALMACENRowChangeEvent(CType(e.Row,SOLMULTIPLEALMACENRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.SOLMULTIPLEALMACENRowDeletingEvent) Is Nothing) Then
				RaiseEvent SOLMULTIPLEALMACENRowDeleting(Me, New SOLMULTIPLEALMACENRowChangeEvent(CType(e.Row,SOLMULTIPLEALMACENRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemoveSOLMULTIPLEALMACENRow(ByVal row As SOLMULTIPLEALMACENRow)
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
			attribute2.FixedValue = "SOLMULTIPLEALMACENDataTable"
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
