Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LIBERACIONESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnTIPO_MANIOBRA = New Global.System.Data.DataColumn("TIPO_MANIOBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_MANIOBRA)
            Me.columnPUERTO = New Global.System.Data.DataColumn("PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTO)
            Me.columnID_MCIA = New Global.System.Data.DataColumn("ID_MCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_MCIA)
            Me.columnPTDA_MCIA = New Global.System.Data.DataColumn("PTDA_MCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTDA_MCIA)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnTIPO_MERCANCIA = New Global.System.Data.DataColumn("TIPO_MERCANCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_MERCANCIA)
            Me.columnMARCA = New Global.System.Data.DataColumn("MARCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARCA)
            Me.columnDESC_MCIA = New Global.System.Data.DataColumn("DESC_MCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_MCIA)
            Me.columnDESC_EMBALAJE = New Global.System.Data.DataColumn("DESC_EMBALAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESC_EMBALAJE)
            Me.columnEXISTENCIA = New Global.System.Data.DataColumn("EXISTENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXISTENCIA)
            Me.columnEXISTENCIA_PESO = New Global.System.Data.DataColumn("EXISTENCIA_PESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXISTENCIA_PESO)
            Me.columnFOLIO = New Global.System.Data.DataColumn("FOLIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO)
            Me.columnNOM_PUERTO = New Global.System.Data.DataColumn("NOM_PUERTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM_PUERTO)
            Me.columnREGIMEN = New Global.System.Data.DataColumn("REGIMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGIMEN)
            Me.columnNUM_CONT = New Global.System.Data.DataColumn("NUM_CONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_CONT)
            Me.columnEMBALAJE = New Global.System.Data.DataColumn("EMBALAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBALAJE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLIBERACIONESRow() As LIBERACIONESRow
            Return CType(Me.NewRow,LIBERACIONESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LIBERACIONESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LIBERACIONESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LIBERACIONESRowChangedEvent) Is Nothing) Then
                RaiseEvent LIBERACIONESRowChanged(Me, New LIBERACIONESRowChangeEvent(CType(e.Row,LIBERACIONESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LIBERACIONESRowChangingEvent) Is Nothing) Then
                RaiseEvent LIBERACIONESRowChanging(Me, New LIBERACIONESRowChangeEvent(CType(e.Row,LIBERACIONESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LIBERACIONESRowDeletedEvent) Is Nothing) Then
                RaiseEvent LIBERACIONESRowDeleted(Me, New LIBERACIONESRowChangeEvent(CType(e.Row,LIBERACIONESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LIBERACIONESRowDeletingEvent) Is Nothing) Then
                RaiseEvent LIBERACIONESRowDeleting(Me, New LIBERACIONESRowChangeEvent(CType(e.Row,LIBERACIONESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLIBERACIONESRow(ByVal row As LIBERACIONESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Fondeados = New DS_Fondeados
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
            attribute2.FixedValue = "LIBERACIONESDataTable"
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
    Partial Public Class SOLICITUD_ENTRADADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFOLIO_ENTRADA As Global.System.Data.DataColumn
        
        Private columnFENTRADA As Global.System.Data.DataColumn
        
        Private columnPUERTO As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnARTICULO As Global.System.Data.DataColumn
        
        Private columnREGIMEN As Global.System.Data.DataColumn
        
        Private columnPATENTE As Global.System.Data.DataColumn
        
        Private columnESTADO As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnNBUQUE As Global.System.Data.DataColumn
        
        Private columnNPUERTO As Global.System.Data.DataColumn
        
        Private columnFSOLICITUD As Global.System.Data.DataColumn
        
        Private columnTRAFICO As Global.System.Data.DataColumn
        
        Private columnFETA As Global.System.Data.DataColumn
        
        Private columnBOOKING As Global.System.Data.DataColumn
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnREGISTRO As Global.System.Data.DataColumn
        
        Private columnCLIENTE As Global.System.Data.DataColumn
        
        Private columnDIRECCION As Global.System.Data.DataColumn
        
        Private columnCIUDAD As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnIDRECINTO_DESDE As Global.System.Data.DataColumn
        
        Private columnIDRECINTO_HASTA As Global.System.Data.DataColumn
        
        Private columnCP As Global.System.Data.DataColumn
        
        Private columnPEDIMENTO As Global.System.Data.DataColumn
        
        Private columnVIAJE_EXPORTACION As Global.System.Data.DataColumn
        
        Private columnPUERTO_DESCARGA As Global.System.Data.DataColumn
        
        Private columnNPUERTO_DESCARGA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLICITUD_ENTRADA"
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
        Public ReadOnly Property FENTRADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFENTRADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARTICULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTICULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGIMEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PATENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FSOLICITUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSOLICITUD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAFICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAFICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BOOKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOKING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGISTROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGISTRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIRECCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIUDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIUDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDRECINTO_DESDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDRECINTO_DESDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDRECINTO_HASTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDRECINTO_HASTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PEDIMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEDIMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIAJE_EXPORTACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIAJE_EXPORTACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTO_DESCARGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO_DESCARGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPUERTO_DESCARGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPUERTO_DESCARGA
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As SOLICITUD_ENTRADARow
            Get
                Return CType(Me.Rows(index),SOLICITUD_ENTRADARow)
            End Get
        End Property
        
        Public Event SOLICITUD_ENTRADARowChanging As SOLICITUD_ENTRADARowChangeEventHandler
        
        Public Event SOLICITUD_ENTRADARowChanged As SOLICITUD_ENTRADARowChangeEventHandler
        
        Public Event SOLICITUD_ENTRADARowDeleting As SOLICITUD_ENTRADARowChangeEventHandler
        
        Public Event SOLICITUD_ENTRADARowDeleted As SOLICITUD_ENTRADARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLICITUD_ENTRADARow(ByVal row As SOLICITUD_ENTRADARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLICITUD_ENTRADARow( _
                    ByVal FOLIO_ENTRADA As String,  _
                    ByVal FENTRADA As String,  _
                    ByVal PUERTO As String,  _
                    ByVal BUQUE As String,  _
                    ByVal ARTICULO As String,  _
                    ByVal REGIMEN As String,  _
                    ByVal PATENTE As String,  _
                    ByVal ESTADO As String,  _
                    ByVal STATUS As String,  _
                    ByVal NBUQUE As String,  _
                    ByVal NPUERTO As String,  _
                    ByVal FSOLICITUD As String,  _
                    ByVal TRAFICO As String,  _
                    ByVal FETA As String,  _
                    ByVal BOOKING As String,  _
                    ByVal VID As String,  _
                    ByVal REGISTRO As String,  _
                    ByVal CLIENTE As String,  _
                    ByVal DIRECCION As String,  _
                    ByVal CIUDAD As String,  _
                    ByVal RFC As String,  _
                    ByVal IDRECINTO_DESDE As String,  _
                    ByVal IDRECINTO_HASTA As String,  _
                    ByVal CP As String,  _
                    ByVal PEDIMENTO As String,  _
                    ByVal VIAJE_EXPORTACION As String,  _
                    ByVal PUERTO_DESCARGA As String,  _
                    ByVal NPUERTO_DESCARGA As String) As SOLICITUD_ENTRADARow
            Dim rowSOLICITUD_ENTRADARow As SOLICITUD_ENTRADARow = CType(Me.NewRow,SOLICITUD_ENTRADARow)
            Dim columnValuesArray() As Object = New Object() {FOLIO_ENTRADA, FENTRADA, PUERTO, BUQUE, ARTICULO, REGIMEN, PATENTE, ESTADO, STATUS, NBUQUE, NPUERTO, FSOLICITUD, TRAFICO, FETA, BOOKING, VID, REGISTRO, CLIENTE, DIRECCION, CIUDAD, RFC, IDRECINTO_DESDE, IDRECINTO_HASTA, CP, PEDIMENTO, VIAJE_EXPORTACION, PUERTO_DESCARGA, NPUERTO_DESCARGA}
            rowSOLICITUD_ENTRADARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLICITUD_ENTRADARow)
            Return rowSOLICITUD_ENTRADARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLICITUD_ENTRADADataTable = CType(MyBase.Clone,SOLICITUD_ENTRADADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLICITUD_ENTRADADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFOLIO_ENTRADA = MyBase.Columns("FOLIO_ENTRADA")
            Me.columnFENTRADA = MyBase.Columns("FENTRADA")
            Me.columnPUERTO = MyBase.Columns("PUERTO")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnARTICULO = MyBase.Columns("ARTICULO")
            Me.columnREGIMEN = MyBase.Columns("REGIMEN")
            Me.columnPATENTE = MyBase.Columns("PATENTE")
            Me.columnESTADO = MyBase.Columns("ESTADO")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnNBUQUE = MyBase.Columns("NBUQUE")
            Me.columnNPUERTO = MyBase.Columns("NPUERTO")
            Me.columnFSOLICITUD = MyBase.Columns("FSOLICITUD")
            Me.columnTRAFICO = MyBase.Columns("TRAFICO")
            Me.columnFETA = MyBase.Columns("FETA")
            Me.columnBOOKING = MyBase.Columns("BOOKING")
            Me.columnVID = MyBase.Columns("VID")
            Me.columnREGISTRO = MyBase.Columns("REGISTRO")
            Me.columnCLIENTE = MyBase.Columns("CLIENTE")
            Me.columnDIRECCION = MyBase.Columns("DIRECCION")
            Me.columnCIUDAD = MyBase.Columns("CIUDAD")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnIDRECINTO_DESDE = MyBase.Columns("IDRECINTO_DESDE")
            Me.columnIDRECINTO_HASTA = MyBase.Columns("IDRECINTO_HASTA")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnPEDIMENTO = MyBase.Columns("PEDIMENTO")
            Me.columnVIAJE_EXPORTACION = MyBase.Columns("VIAJE_EXPORTACION")
            Me.columnPUERTO_DESCARGA = MyBase.Columns("PUERTO_DESCARGA")
            Me.columnNPUERTO_DESCARGA = MyBase.Columns("NPUERTO_DESCARGA")
        End Sub
        
    End Class
    
End Class
