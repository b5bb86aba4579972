Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SOLICITUD_ENTRADADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFOLIO_ENTRADA = New Global.System.Data.DataColumn("FOLIO_ENTRADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_ENTRADA)
            Me.columnFENTRADA = New Global.System.Data.DataColumn("FENTRADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFENTRADA)
            Me.columnPUERTO = New Global.System.Data.DataColumn("PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnARTICULO = New Global.System.Data.DataColumn("ARTICULO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARTICULO)
            Me.columnREGIMEN = New Global.System.Data.DataColumn("REGIMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGIMEN)
            Me.columnPATENTE = New Global.System.Data.DataColumn("PATENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATENTE)
            Me.columnESTADO = New Global.System.Data.DataColumn("ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADO)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnNBUQUE = New Global.System.Data.DataColumn("NBUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNBUQUE)
            Me.columnNPUERTO = New Global.System.Data.DataColumn("NPUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPUERTO)
            Me.columnFSOLICITUD = New Global.System.Data.DataColumn("FSOLICITUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSOLICITUD)
            Me.columnTRAFICO = New Global.System.Data.DataColumn("TRAFICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAFICO)
            Me.columnFETA = New Global.System.Data.DataColumn("FETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFETA)
            Me.columnBOOKING = New Global.System.Data.DataColumn("BOOKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOKING)
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnREGISTRO = New Global.System.Data.DataColumn("REGISTRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGISTRO)
            Me.columnCLIENTE = New Global.System.Data.DataColumn("CLIENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENTE)
            Me.columnDIRECCION = New Global.System.Data.DataColumn("DIRECCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIRECCION)
            Me.columnCIUDAD = New Global.System.Data.DataColumn("CIUDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIUDAD)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnIDRECINTO_DESDE = New Global.System.Data.DataColumn("IDRECINTO_DESDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRECINTO_DESDE)
            Me.columnIDRECINTO_HASTA = New Global.System.Data.DataColumn("IDRECINTO_HASTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRECINTO_HASTA)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnPEDIMENTO = New Global.System.Data.DataColumn("PEDIMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEDIMENTO)
            Me.columnVIAJE_EXPORTACION = New Global.System.Data.DataColumn("VIAJE_EXPORTACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIAJE_EXPORTACION)
            Me.columnPUERTO_DESCARGA = New Global.System.Data.DataColumn("PUERTO_DESCARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO_DESCARGA)
            Me.columnNPUERTO_DESCARGA = New Global.System.Data.DataColumn("NPUERTO_DESCARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPUERTO_DESCARGA)
            Me.columnFOLIO_ENTRADA.Caption = "FOLIO"
            Me.columnFENTRADA.Caption = "FECHA ENTRADA"
            Me.columnNBUQUE.Caption = "NOMBRE BUQUE"
            Me.columnNPUERTO.Caption = "NOMBRE PUERTO"
            Me.columnFSOLICITUD.Caption = "FECHA SOLICITUD"
            Me.columnVIAJE_EXPORTACION.Caption = "VIAJE"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLICITUD_ENTRADARow() As SOLICITUD_ENTRADARow
            Return CType(Me.NewRow,SOLICITUD_ENTRADARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLICITUD_ENTRADARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLICITUD_ENTRADARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SOLICITUD_ENTRADARowChanged(Me, New SOLICITUD_ENTRADARowChangeEvent(CType(e.Row,SOLICITUD_ENTRADARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SOLICITUD_ENTRADARowChanging(Me, New SOLICITUD_ENTRADARowChangeEvent(CType(e.Row,SOLICITUD_ENTRADARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SOLICITUD_ENTRADARowDeleted(Me, New SOLICITUD_ENTRADARowChangeEvent(CType(e.Row,SOLICITUD_ENTRADARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SOLICITUD_ENTRADARowDeleting(Me, New SOLICITUD_ENTRADARowChangeEvent(CType(e.Row,SOLICITUD_ENTRADARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLICITUD_ENTRADARow(ByVal row As SOLICITUD_ENTRADARow)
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
            attribute2.FixedValue = "SOLICITUD_ENTRADADataTable"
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
    Partial Public Class DET_SOLICITUD_ENTRADADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFOLIO_ENTRADA As Global.System.Data.DataColumn
        
        Private columnID_PARTIDA As Global.System.Data.DataColumn
        
        Private columnMARCAS As Global.System.Data.DataColumn
        
        Private columnEMBALAJE As Global.System.Data.DataColumn
        
        Private columnDESC_MCIA As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnPESO As Global.System.Data.DataColumn
        
        Private columnIMO As Global.System.Data.DataColumn
        
        Private columnVOLUMINOSA As Global.System.Data.DataColumn
        
        Private columnUN As Global.System.Data.DataColumn
        
        Private columnTARA As Global.System.Data.DataColumn
        
        Private columnTIPO As Global.System.Data.DataColumn
        
        Private columnPESOBRUTO As Global.System.Data.DataColumn
        
        Private columnSELLOS As Global.System.Data.DataColumn
        
        Private columnCAPACIDAD As Global.System.Data.DataColumn
        
        Private columnTRAFICOCONT As Global.System.Data.DataColumn
        
        Private columnESTADOCONT As Global.System.Data.DataColumn
        
        Private columnEMBALAJENOM As Global.System.Data.DataColumn
        
        Private columnTIPONOM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DET_SOLICITUD_ENTRADA"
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
        Public ReadOnly Property FOLIO_ENTRADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_ENTRADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_PARTIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PARTIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARCASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARCAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBALAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESC_MCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESC_MCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOLUMINOSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUMINOSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESOBRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESOBRUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SELLOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSELLOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPACIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPACIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAFICOCONTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAFICOCONT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADOCONTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADOCONT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMBALAJENOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBALAJENOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPONOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPONOM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DET_SOLICITUD_ENTRADARow
            Get
                Return CType(Me.Rows(index),DET_SOLICITUD_ENTRADARow)
            End Get
        End Property
        
        Public Event DET_SOLICITUD_ENTRADARowChanging As DET_SOLICITUD_ENTRADARowChangeEventHandler
        
        Public Event DET_SOLICITUD_ENTRADARowChanged As DET_SOLICITUD_ENTRADARowChangeEventHandler
        
        Public Event DET_SOLICITUD_ENTRADARowDeleting As DET_SOLICITUD_ENTRADARowChangeEventHandler
        
        Public Event DET_SOLICITUD_ENTRADARowDeleted As DET_SOLICITUD_ENTRADARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDET_SOLICITUD_ENTRADARow(ByVal row As DET_SOLICITUD_ENTRADARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDET_SOLICITUD_ENTRADARow( _
                    ByVal FOLIO_ENTRADA As String,  _
                    ByVal ID_PARTIDA As String,  _
                    ByVal MARCAS As String,  _
                    ByVal EMBALAJE As String,  _
                    ByVal DESC_MCIA As String,  _
                    ByVal CANTIDAD As String,  _
                    ByVal PESO As String,  _
                    ByVal IMO As String,  _
                    ByVal VOLUMINOSA As String,  _
                    ByVal UN As String,  _
                    ByVal TARA As String,  _
                    ByVal TIPO As String,  _
                    ByVal PESOBRUTO As String,  _
                    ByVal SELLOS As String,  _
                    ByVal CAPACIDAD As String,  _
                    ByVal TRAFICOCONT As String,  _
                    ByVal ESTADOCONT As String,  _
                    ByVal EMBALAJENOM As String,  _
                    ByVal TIPONOM As String) As DET_SOLICITUD_ENTRADARow
            Dim rowDET_SOLICITUD_ENTRADARow As DET_SOLICITUD_ENTRADARow = CType(Me.NewRow,DET_SOLICITUD_ENTRADARow)
            Dim columnValuesArray() As Object = New Object() {FOLIO_ENTRADA, ID_PARTIDA, MARCAS, EMBALAJE, DESC_MCIA, CANTIDAD, PESO, IMO, VOLUMINOSA, UN, TARA, TIPO, PESOBRUTO, SELLOS, CAPACIDAD, TRAFICOCONT, ESTADOCONT, EMBALAJENOM, TIPONOM}
            rowDET_SOLICITUD_ENTRADARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDET_SOLICITUD_ENTRADARow)
            Return rowDET_SOLICITUD_ENTRADARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DET_SOLICITUD_ENTRADADataTable = CType(MyBase.Clone,DET_SOLICITUD_ENTRADADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DET_SOLICITUD_ENTRADADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFOLIO_ENTRADA = MyBase.Columns("FOLIO_ENTRADA")
            Me.columnID_PARTIDA = MyBase.Columns("ID_PARTIDA")
            Me.columnMARCAS = MyBase.Columns("MARCAS")
            Me.columnEMBALAJE = MyBase.Columns("EMBALAJE")
            Me.columnDESC_MCIA = MyBase.Columns("DESC_MCIA")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnIMO = MyBase.Columns("IMO")
            Me.columnVOLUMINOSA = MyBase.Columns("VOLUMINOSA")
            Me.columnUN = MyBase.Columns("UN")
            Me.columnTARA = MyBase.Columns("TARA")
            Me.columnTIPO = MyBase.Columns("TIPO")
            Me.columnPESOBRUTO = MyBase.Columns("PESOBRUTO")
            Me.columnSELLOS = MyBase.Columns("SELLOS")
            Me.columnCAPACIDAD = MyBase.Columns("CAPACIDAD")
            Me.columnTRAFICOCONT = MyBase.Columns("TRAFICOCONT")
            Me.columnESTADOCONT = MyBase.Columns("ESTADOCONT")
            Me.columnEMBALAJENOM = MyBase.Columns("EMBALAJENOM")
            Me.columnTIPONOM = MyBase.Columns("TIPONOM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFOLIO_ENTRADA = New Global.System.Data.DataColumn("FOLIO_ENTRADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_ENTRADA)
            Me.columnID_PARTIDA = New Global.System.Data.DataColumn("ID_PARTIDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PARTIDA)
            Me.columnMARCAS = New Global.System.Data.DataColumn("MARCAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARCAS)
            Me.columnEMBALAJE = New Global.System.Data.DataColumn("EMBALAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBALAJE)
            Me.columnDESC_MCIA = New Global.System.Data.DataColumn("DESC_MCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_MCIA)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnIMO = New Global.System.Data.DataColumn("IMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMO)
            Me.columnVOLUMINOSA = New Global.System.Data.DataColumn("VOLUMINOSA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUMINOSA)
            Me.columnUN = New Global.System.Data.DataColumn("UN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUN)
            Me.columnTARA = New Global.System.Data.DataColumn("TARA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARA)
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnPESOBRUTO = New Global.System.Data.DataColumn("PESOBRUTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESOBRUTO)
            Me.columnSELLOS = New Global.System.Data.DataColumn("SELLOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELLOS)
            Me.columnCAPACIDAD = New Global.System.Data.DataColumn("CAPACIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPACIDAD)
            Me.columnTRAFICOCONT = New Global.System.Data.DataColumn("TRAFICOCONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAFICOCONT)
            Me.columnESTADOCONT = New Global.System.Data.DataColumn("ESTADOCONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADOCONT)
            Me.columnEMBALAJENOM = New Global.System.Data.DataColumn("EMBALAJENOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBALAJENOM)
            Me.columnTIPONOM = New Global.System.Data.DataColumn("TIPONOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPONOM)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDET_SOLICITUD_ENTRADARow() As DET_SOLICITUD_ENTRADARow
            Return CType(Me.NewRow,DET_SOLICITUD_ENTRADARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DET_SOLICITUD_ENTRADARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DET_SOLICITUD_ENTRADARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DET_SOLICITUD_ENTRADARowChanged(Me, New DET_SOLICITUD_ENTRADARowChangeEvent(CType(e.Row,DET_SOLICITUD_ENTRADARow), e.Action))
        End Sub
        
    End Class
    
End Class
