Partial Public Class DS_doctoPlaneacion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONTENEDORESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_PUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_MANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_MANIOBRISTA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONTENEDORESRow
            Get
                Return CType(Me.Rows(index),CONTENEDORESRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCONTENEDORESRow(ByVal row As CONTENEDORESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCONTENEDORESRow( _
                    ByVal NIDAREA As String,  _
                    ByVal NIDPRODUCTO As String,  _
                    ByVal NIDPUERTO As String,  _
                    ByVal PESO As String,  _
                    ByVal CAPACIDAD As String,  _
                    ByVal GANCHOS As String,  _
                    ByVal ESTADO As String,  _
                    ByVal TIPO_MANIOBRA As String,  _
                    ByVal parentPlaneacionRowByFK_Planeacion_CONTENEDORES As PlaneacionRow,  _
                    ByVal CANTIDAD As String,  _
                    ByVal NOMBRE_AREA As String,  _
                    ByVal NOMBRE_PRODUCTO As String,  _
                    ByVal NOMBRE_PUERTO As String,  _
                    ByVal NOMBRE_MANIOBRISTA As String) As CONTENEDORESRow
            Dim rowCONTENEDORESRow As CONTENEDORESRow = CType(Me.NewRow,CONTENEDORESRow)
            Dim columnValuesArray() As Object = New Object() {NIDAREA, NIDPRODUCTO, NIDPUERTO, PESO, CAPACIDAD, GANCHOS, ESTADO, TIPO_MANIOBRA, Nothing, CANTIDAD, NOMBRE_AREA, NOMBRE_PRODUCTO, NOMBRE_PUERTO, NOMBRE_MANIOBRISTA}
            If (Not (parentPlaneacionRowByFK_Planeacion_CONTENEDORES) Is Nothing) Then
                columnValuesArray(8) = parentPlaneacionRowByFK_Planeacion_CONTENEDORES(0)
            End If
            rowCONTENEDORESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCONTENEDORESRow)
            Return rowCONTENEDORESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CONTENEDORESDataTable = CType(MyBase.Clone,CONTENEDORESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CONTENEDORESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDAREA = MyBase.Columns("NIDAREA")
            Me.columnNIDPRODUCTO = MyBase.Columns("NIDPRODUCTO")
            Me.columnNIDPUERTO = MyBase.Columns("NIDPUERTO")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnCAPACIDAD = MyBase.Columns("CAPACIDAD")
            Me.columnGANCHOS = MyBase.Columns("GANCHOS")
            Me.columnESTADO = MyBase.Columns("ESTADO")
            Me.columnTIPO_MANIOBRA = MyBase.Columns("TIPO_MANIOBRA")
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnNOMBRE_AREA = MyBase.Columns("NOMBRE_AREA")
            Me.columnNOMBRE_PRODUCTO = MyBase.Columns("NOMBRE_PRODUCTO")
            Me.columnNOMBRE_PUERTO = MyBase.Columns("NOMBRE_PUERTO")
            Me.columnNOMBRE_MANIOBRISTA = MyBase.Columns("NOMBRE_MANIOBRISTA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDAREA = New Global.System.Data.DataColumn("NIDAREA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDAREA)
            Me.columnNIDPRODUCTO = New Global.System.Data.DataColumn("NIDPRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDPRODUCTO)
            Me.columnNIDPUERTO = New Global.System.Data.DataColumn("NIDPUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDPUERTO)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnCAPACIDAD = New Global.System.Data.DataColumn("CAPACIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPACIDAD)
            Me.columnGANCHOS = New Global.System.Data.DataColumn("GANCHOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGANCHOS)
            Me.columnESTADO = New Global.System.Data.DataColumn("ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADO)
            Me.columnTIPO_MANIOBRA = New Global.System.Data.DataColumn("TIPO_MANIOBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_MANIOBRA)
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnNOMBRE_AREA = New Global.System.Data.DataColumn("NOMBRE_AREA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_AREA)
            Me.columnNOMBRE_PRODUCTO = New Global.System.Data.DataColumn("NOMBRE_PRODUCTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_PRODUCTO)
            Me.columnNOMBRE_PUERTO = New Global.System.Data.DataColumn("NOMBRE_PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_PUERTO)
            Me.columnNOMBRE_MANIOBRISTA = New Global.System.Data.DataColumn("NOMBRE_MANIOBRISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_MANIOBRISTA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCONTENEDORESRow() As CONTENEDORESRow
            Return CType(Me.NewRow,CONTENEDORESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONTENEDORESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONTENEDORESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CONTENEDORESRowChangedEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESRowChanged(Me, New CONTENEDORESRowChangeEvent(CType(e.Row,CONTENEDORESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CONTENEDORESRowChangingEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESRowChanging(Me, New CONTENEDORESRowChangeEvent(CType(e.Row,CONTENEDORESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CONTENEDORESRowDeletedEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESRowDeleted(Me, New CONTENEDORESRowChangeEvent(CType(e.Row,CONTENEDORESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CONTENEDORESRowDeletingEvent) Is Nothing) Then
                RaiseEvent CONTENEDORESRowDeleting(Me, New CONTENEDORESRowChangeEvent(CType(e.Row,CONTENEDORESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCONTENEDORESRow(ByVal row As CONTENEDORESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_doctoPlaneacion = New DS_doctoPlaneacion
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
            attribute2.FixedValue = "CONTENEDORESDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CARGASUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDAREA As Global.System.Data.DataColumn
        
        Private columnNIDEMBALAJE As Global.System.Data.DataColumn
        
        Private columnNIDPRODUCTO As Global.System.Data.DataColumn
        
        Private columnNIDPUERTO As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnGANCHOS As Global.System.Data.DataColumn
        
        Private columnTIPO_MANIOBRA As Global.System.Data.DataColumn
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnTONELADAS As Global.System.Data.DataColumn
        
        Private columnNOMBRE_AREA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_EMBALAJE As Global.System.Data.DataColumn
        
        Private columnNOMBRE_PRODUCTO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_PUERTO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_MANIOBRISTA As Global.System.Data.DataColumn
        
        Public Event CARGASURowChanging As CARGASURowChangeEventHandler
        
        Public Event CARGASURowChanged As CARGASURowChangeEventHandler
        
        Public Event CARGASURowDeleting As CARGASURowChangeEventHandler
        
        Public Event CARGASURowDeleted As CARGASURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CARGASU"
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
        Public ReadOnly Property NIDAREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDAREA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDEMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDEMBALAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDPRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDPUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GANCHOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGANCHOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPO_MANIOBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_MANIOBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_AREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_AREA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_EMBALAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_PRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_PRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_PUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_MANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_MANIOBRISTA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CARGASURow
            Get
                Return CType(Me.Rows(index),CARGASURow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCARGASURow(ByVal row As CARGASURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCARGASURow( _
                    ByVal NIDAREA As String,  _
                    ByVal NIDEMBALAJE As String,  _
                    ByVal NIDPRODUCTO As String,  _
                    ByVal NIDPUERTO As String,  _
                    ByVal CANTIDAD As String,  _
                    ByVal GANCHOS As String,  _
                    ByVal TIPO_MANIOBRA As String,  _
                    ByVal parentPlaneacionRowByFK_Planeacion_CARGASU As PlaneacionRow,  _
                    ByVal TONELADAS As String,  _
                    ByVal NOMBRE_AREA As String,  _
                    ByVal NOMBRE_EMBALAJE As String,  _
                    ByVal NOMBRE_PRODUCTO As String,  _
                    ByVal NOMBRE_PUERTO As String,  _
                    ByVal NOMBRE_MANIOBRISTA As String) As CARGASURow
            Dim rowCARGASURow As CARGASURow = CType(Me.NewRow,CARGASURow)
            Dim columnValuesArray() As Object = New Object() {NIDAREA, NIDEMBALAJE, NIDPRODUCTO, NIDPUERTO, CANTIDAD, GANCHOS, TIPO_MANIOBRA, Nothing, TONELADAS, NOMBRE_AREA, NOMBRE_EMBALAJE, NOMBRE_PRODUCTO, NOMBRE_PUERTO, NOMBRE_MANIOBRISTA}
            If (Not (parentPlaneacionRowByFK_Planeacion_CARGASU) Is Nothing) Then
                columnValuesArray(7) = parentPlaneacionRowByFK_Planeacion_CARGASU(0)
            End If
            rowCARGASURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCARGASURow)
            Return rowCARGASURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CARGASUDataTable = CType(MyBase.Clone,CARGASUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CARGASUDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDAREA = MyBase.Columns("NIDAREA")
            Me.columnNIDEMBALAJE = MyBase.Columns("NIDEMBALAJE")
            Me.columnNIDPRODUCTO = MyBase.Columns("NIDPRODUCTO")
            Me.columnNIDPUERTO = MyBase.Columns("NIDPUERTO")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnGANCHOS = MyBase.Columns("GANCHOS")
            Me.columnTIPO_MANIOBRA = MyBase.Columns("TIPO_MANIOBRA")
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnTONELADAS = MyBase.Columns("TONELADAS")
            Me.columnNOMBRE_AREA = MyBase.Columns("NOMBRE_AREA")
            Me.columnNOMBRE_EMBALAJE = MyBase.Columns("NOMBRE_EMBALAJE")
            Me.columnNOMBRE_PRODUCTO = MyBase.Columns("NOMBRE_PRODUCTO")
            Me.columnNOMBRE_PUERTO = MyBase.Columns("NOMBRE_PUERTO")
            Me.columnNOMBRE_MANIOBRISTA = MyBase.Columns("NOMBRE_MANIOBRISTA")
        End Sub
        
    End Class
    
End Class
