Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SEL_ALMACENAJEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSEL_ALMACENAJERow(ByVal VID As String, ByVal TIPOMANIOBRA As String, ByVal PUERTO As String, ByVal IDMCIA As String, ByVal PTDAMCIA As String, ByVal CANTIDAD As String, ByVal PESO As String, ByVal TIPOALMACENAJE As String, ByVal VOLUMINOSO As String, ByVal PELIGROSIDAD As String, ByVal CONTENEDOR As String, ByVal CONTCAPACIDAD As String, ByVal CONTLLENO As String, ByVal FFINTOLERANCIA As String, ByVal IMO As String, ByVal ALMACENAJE As String, ByVal ALMTAR1 As String, ByVal ALMTAR2 As String, ByVal ALMTAR3 As String, ByVal ALMDIAS1 As String, ByVal ALMDIAS2 As String, ByVal ALMDIAS3 As String, ByVal DESCUENTO As String, ByVal IVA As String, ByVal NOMPUERTO As String, ByVal NOMTIPOALMACENAJE As String) As SEL_ALMACENAJERow
            Dim rowSEL_ALMACENAJERow As SEL_ALMACENAJERow = CType(Me.NewRow,SEL_ALMACENAJERow)
            Dim columnValuesArray() As Object = New Object() {VID, TIPOMANIOBRA, PUERTO, IDMCIA, PTDAMCIA, CANTIDAD, PESO, TIPOALMACENAJE, VOLUMINOSO, PELIGROSIDAD, CONTENEDOR, CONTCAPACIDAD, CONTLLENO, FFINTOLERANCIA, IMO, ALMACENAJE, ALMTAR1, ALMTAR2, ALMTAR3, ALMDIAS1, ALMDIAS2, ALMDIAS3, DESCUENTO, IVA, NOMPUERTO, NOMTIPOALMACENAJE}
            rowSEL_ALMACENAJERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSEL_ALMACENAJERow)
            Return rowSEL_ALMACENAJERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SEL_ALMACENAJEDataTable = CType(MyBase.Clone,SEL_ALMACENAJEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SEL_ALMACENAJEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVID = MyBase.Columns("VID")
            Me.columnTIPOMANIOBRA = MyBase.Columns("TIPOMANIOBRA")
            Me.columnPUERTO = MyBase.Columns("PUERTO")
            Me.columnIDMCIA = MyBase.Columns("IDMCIA")
            Me.columnPTDAMCIA = MyBase.Columns("PTDAMCIA")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnTIPOALMACENAJE = MyBase.Columns("TIPOALMACENAJE")
            Me.columnVOLUMINOSO = MyBase.Columns("VOLUMINOSO")
            Me.columnPELIGROSIDAD = MyBase.Columns("PELIGROSIDAD")
            Me.columnCONTENEDOR = MyBase.Columns("CONTENEDOR")
            Me.columnCONTCAPACIDAD = MyBase.Columns("CONTCAPACIDAD")
            Me.columnCONTLLENO = MyBase.Columns("CONTLLENO")
            Me.columnFFINTOLERANCIA = MyBase.Columns("FFINTOLERANCIA")
            Me.columnIMO = MyBase.Columns("IMO")
            Me.columnALMACENAJE = MyBase.Columns("ALMACENAJE")
            Me.columnALMTAR1 = MyBase.Columns("ALMTAR1")
            Me.columnALMTAR2 = MyBase.Columns("ALMTAR2")
            Me.columnALMTAR3 = MyBase.Columns("ALMTAR3")
            Me.columnALMDIAS1 = MyBase.Columns("ALMDIAS1")
            Me.columnALMDIAS2 = MyBase.Columns("ALMDIAS2")
            Me.columnALMDIAS3 = MyBase.Columns("ALMDIAS3")
            Me.columnDESCUENTO = MyBase.Columns("DESCUENTO")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnNOMPUERTO = MyBase.Columns("NOMPUERTO")
            Me.columnNOMTIPOALMACENAJE = MyBase.Columns("NOMTIPOALMACENAJE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnTIPOMANIOBRA = New Global.System.Data.DataColumn("TIPOMANIOBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOMANIOBRA)
            Me.columnPUERTO = New Global.System.Data.DataColumn("PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO)
            Me.columnIDMCIA = New Global.System.Data.DataColumn("IDMCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMCIA)
            Me.columnPTDAMCIA = New Global.System.Data.DataColumn("PTDAMCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTDAMCIA)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnTIPOALMACENAJE = New Global.System.Data.DataColumn("TIPOALMACENAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOALMACENAJE)
            Me.columnVOLUMINOSO = New Global.System.Data.DataColumn("VOLUMINOSO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUMINOSO)
            Me.columnPELIGROSIDAD = New Global.System.Data.DataColumn("PELIGROSIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPELIGROSIDAD)
            Me.columnCONTENEDOR = New Global.System.Data.DataColumn("CONTENEDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTENEDOR)
            Me.columnCONTCAPACIDAD = New Global.System.Data.DataColumn("CONTCAPACIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTCAPACIDAD)
            Me.columnCONTLLENO = New Global.System.Data.DataColumn("CONTLLENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTLLENO)
            Me.columnFFINTOLERANCIA = New Global.System.Data.DataColumn("FFINTOLERANCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFINTOLERANCIA)
            Me.columnIMO = New Global.System.Data.DataColumn("IMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMO)
            Me.columnALMACENAJE = New Global.System.Data.DataColumn("ALMACENAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMACENAJE)
            Me.columnALMTAR1 = New Global.System.Data.DataColumn("ALMTAR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMTAR1)
            Me.columnALMTAR2 = New Global.System.Data.DataColumn("ALMTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMTAR2)
            Me.columnALMTAR3 = New Global.System.Data.DataColumn("ALMTAR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMTAR3)
            Me.columnALMDIAS1 = New Global.System.Data.DataColumn("ALMDIAS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMDIAS1)
            Me.columnALMDIAS2 = New Global.System.Data.DataColumn("ALMDIAS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMDIAS2)
            Me.columnALMDIAS3 = New Global.System.Data.DataColumn("ALMDIAS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMDIAS3)
            Me.columnDESCUENTO = New Global.System.Data.DataColumn("DESCUENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCUENTO)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnNOMPUERTO = New Global.System.Data.DataColumn("NOMPUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMPUERTO)
            Me.columnNOMTIPOALMACENAJE = New Global.System.Data.DataColumn("NOMTIPOALMACENAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMTIPOALMACENAJE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSEL_ALMACENAJERow() As SEL_ALMACENAJERow
            Return CType(Me.NewRow,SEL_ALMACENAJERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SEL_ALMACENAJERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SEL_ALMACENAJERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SEL_ALMACENAJERowChangedEvent) Is Nothing) Then
                RaiseEvent SEL_ALMACENAJERowChanged(Me, New SEL_ALMACENAJERowChangeEvent(CType(e.Row,SEL_ALMACENAJERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SEL_ALMACENAJERowChangingEvent) Is Nothing) Then
                RaiseEvent SEL_ALMACENAJERowChanging(Me, New SEL_ALMACENAJERowChangeEvent(CType(e.Row,SEL_ALMACENAJERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SEL_ALMACENAJERowDeletedEvent) Is Nothing) Then
                RaiseEvent SEL_ALMACENAJERowDeleted(Me, New SEL_ALMACENAJERowChangeEvent(CType(e.Row,SEL_ALMACENAJERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SEL_ALMACENAJERowDeletingEvent) Is Nothing) Then
                RaiseEvent SEL_ALMACENAJERowDeleting(Me, New SEL_ALMACENAJERowChangeEvent(CType(e.Row,SEL_ALMACENAJERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSEL_ALMACENAJERow(ByVal row As SEL_ALMACENAJERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Fondeados = New DS_Fondeados()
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
            attribute2.FixedValue = "SEL_ALMACENAJEDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SEL_FACTURAS_ALMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnTIPOMANIOBRA As Global.System.Data.DataColumn
        
        Private columnPUERTO As Global.System.Data.DataColumn
        
        Private columnIDMCIA As Global.System.Data.DataColumn
        
        Private columnPTDAMCIA As Global.System.Data.DataColumn
        
        Private columnFACTURA As Global.System.Data.DataColumn
        
        Private columnMONTO As Global.System.Data.DataColumn
        
        Private columnMONTOCOBRADO As Global.System.Data.DataColumn
        
        Private columnFECHA As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnALMDIAS1 As Global.System.Data.DataColumn
        
        Private columnALMDIAS2 As Global.System.Data.DataColumn
        
        Private columnALMDIAS3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SEL_FACTURAS_ALM"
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
        Public ReadOnly Property TIPOMANIOBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOMANIOBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDMCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDMCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTDAMCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTDAMCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTOCOBRADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTOCOBRADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALMDIAS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALMDIAS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALMDIAS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALMDIAS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALMDIAS3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnALMDIAS3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SEL_FACTURAS_ALMRow
            Get
                Return CType(Me.Rows(index),SEL_FACTURAS_ALMRow)
            End Get
        End Property
        
        Public Event SEL_FACTURAS_ALMRowChanging As SEL_FACTURAS_ALMRowChangeEventHandler
        
        Public Event SEL_FACTURAS_ALMRowChanged As SEL_FACTURAS_ALMRowChangeEventHandler
        
        Public Event SEL_FACTURAS_ALMRowDeleting As SEL_FACTURAS_ALMRowChangeEventHandler
        
        Public Event SEL_FACTURAS_ALMRowDeleted As SEL_FACTURAS_ALMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSEL_FACTURAS_ALMRow(ByVal row As SEL_FACTURAS_ALMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSEL_FACTURAS_ALMRow( _
                    ByVal VID As String,  _
                    ByVal TIPOMANIOBRA As String,  _
                    ByVal PUERTO As String,  _
                    ByVal IDMCIA As String,  _
                    ByVal PTDAMCIA As String,  _
                    ByVal FACTURA As String,  _
                    ByVal MONTO As String,  _
                    ByVal MONTOCOBRADO As String,  _
                    ByVal FECHA As String,  _
                    ByVal CANTIDAD As String,  _
                    ByVal ALMDIAS1 As String,  _
                    ByVal ALMDIAS2 As String,  _
                    ByVal ALMDIAS3 As String) As SEL_FACTURAS_ALMRow
            Dim rowSEL_FACTURAS_ALMRow As SEL_FACTURAS_ALMRow = CType(Me.NewRow,SEL_FACTURAS_ALMRow)
            Dim columnValuesArray() As Object = New Object() {VID, TIPOMANIOBRA, PUERTO, IDMCIA, PTDAMCIA, FACTURA, MONTO, MONTOCOBRADO, FECHA, CANTIDAD, ALMDIAS1, ALMDIAS2, ALMDIAS3}
            rowSEL_FACTURAS_ALMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSEL_FACTURAS_ALMRow)
            Return rowSEL_FACTURAS_ALMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SEL_FACTURAS_ALMDataTable = CType(MyBase.Clone,SEL_FACTURAS_ALMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SEL_FACTURAS_ALMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVID = MyBase.Columns("VID")
            Me.columnTIPOMANIOBRA = MyBase.Columns("TIPOMANIOBRA")
            Me.columnPUERTO = MyBase.Columns("PUERTO")
            Me.columnIDMCIA = MyBase.Columns("IDMCIA")
            Me.columnPTDAMCIA = MyBase.Columns("PTDAMCIA")
            Me.columnFACTURA = MyBase.Columns("FACTURA")
            Me.columnMONTO = MyBase.Columns("MONTO")
            Me.columnMONTOCOBRADO = MyBase.Columns("MONTOCOBRADO")
            Me.columnFECHA = MyBase.Columns("FECHA")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnALMDIAS1 = MyBase.Columns("ALMDIAS1")
            Me.columnALMDIAS2 = MyBase.Columns("ALMDIAS2")
            Me.columnALMDIAS3 = MyBase.Columns("ALMDIAS3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnTIPOMANIOBRA = New Global.System.Data.DataColumn("TIPOMANIOBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOMANIOBRA)
            Me.columnPUERTO = New Global.System.Data.DataColumn("PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO)
            Me.columnIDMCIA = New Global.System.Data.DataColumn("IDMCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMCIA)
            Me.columnPTDAMCIA = New Global.System.Data.DataColumn("PTDAMCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTDAMCIA)
            Me.columnFACTURA = New Global.System.Data.DataColumn("FACTURA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTURA)
            Me.columnMONTO = New Global.System.Data.DataColumn("MONTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTO)
            Me.columnMONTOCOBRADO = New Global.System.Data.DataColumn("MONTOCOBRADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTOCOBRADO)
            Me.columnFECHA = New Global.System.Data.DataColumn("FECHA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnALMDIAS1 = New Global.System.Data.DataColumn("ALMDIAS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMDIAS1)
            Me.columnALMDIAS2 = New Global.System.Data.DataColumn("ALMDIAS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMDIAS2)
            Me.columnALMDIAS3 = New Global.System.Data.DataColumn("ALMDIAS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMDIAS3)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSEL_FACTURAS_ALMRow() As SEL_FACTURAS_ALMRow
            Return CType(Me.NewRow,SEL_FACTURAS_ALMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SEL_FACTURAS_ALMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SEL_FACTURAS_ALMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SEL_FACTURAS_ALMRowChangedEvent) Is Nothing) Then
                RaiseEvent SEL_FACTURAS_ALMRowChanged(Me, New SEL_FACTURAS_ALMRowChangeEvent(CType(e.Row,SEL_FACTURAS_ALMRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
