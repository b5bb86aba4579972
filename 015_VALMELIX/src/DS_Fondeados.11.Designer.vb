Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet

    Partial Public Class PROFORMA_ALMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Event PROFORMA_ALMRowDeleting As PROFORMA_ALMRowChangeEventHandler

        Public Event PROFORMA_ALMRowDeleted As PROFORMA_ALMRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddPROFORMA_ALMRow(ByVal row As PROFORMA_ALMRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPROFORMA_ALMRow( _
                    ByVal PATENTE As String, _
                    ByVal AGENTE As String, _
                    ByVal FEMISION As String, _
                    ByVal TIPOMANIOBRA As String, _
                    ByVal VIAJE As String, _
                    ByVal PARTIDAS As String, _
                    ByVal PTOORIGEN As String, _
                    ByVal IDMCIA As String, _
                    ByVal ALM1 As String, _
                    ByVal DIAS1 As String, _
                    ByVal ALM2 As String, _
                    ByVal DIAS2 As String, _
                    ByVal ALM3 As String, _
                    ByVal DIAS3 As String, _
                    ByVal IMPALM As String, _
                    ByVal DESCUENTO As String, _
                    ByVal INTERESES As String, _
                    ByVal SUBTOTAL As String, _
                    ByVal IVA As String, _
                    ByVal TOTAL As String) As PROFORMA_ALMRow
            Dim rowPROFORMA_ALMRow As PROFORMA_ALMRow = CType(Me.NewRow, PROFORMA_ALMRow)
            Dim columnValuesArray() As Object = New Object() {PATENTE, AGENTE, FEMISION, TIPOMANIOBRA, VIAJE, PARTIDAS, PTOORIGEN, IDMCIA, ALM1, DIAS1, ALM2, DIAS2, ALM3, DIAS3, IMPALM, DESCUENTO, INTERESES, SUBTOTAL, IVA, TOTAL}
            rowPROFORMA_ALMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROFORMA_ALMRow)
            Return rowPROFORMA_ALMRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROFORMA_ALMDataTable = CType(MyBase.Clone, PROFORMA_ALMDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROFORMA_ALMDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnPATENTE = Me.Columns("PATENTE")
            Me.columnAGENTE = Me.Columns("AGENTE")
            Me.columnFEMISION = Me.Columns("FEMISION")
            Me.columnTIPOMANIOBRA = Me.Columns("TIPOMANIOBRA")
            Me.columnVIAJE = Me.Columns("VIAJE")
            Me.columnPARTIDAS = Me.Columns("PARTIDAS")
            Me.columnPTOORIGEN = Me.Columns("PTOORIGEN")
            Me.columnIDMCIA = Me.Columns("IDMCIA")
            Me.columnALM1 = Me.Columns("ALM1")
            Me.columnDIAS1 = Me.Columns("DIAS1")
            Me.columnALM2 = Me.Columns("ALM2")
            Me.columnDIAS2 = Me.Columns("DIAS2")
            Me.columnALM3 = Me.Columns("ALM3")
            Me.columnDIAS3 = Me.Columns("DIAS3")
            Me.columnIMPALM = Me.Columns("IMPALM")
            Me.columnDESCUENTO = Me.Columns("DESCUENTO")
            Me.columnINTERESES = Me.Columns("INTERESES")
            Me.columnSUBTOTAL = Me.Columns("SUBTOTAL")
            Me.columnIVA = Me.Columns("IVA")
            Me.columnTOTAL = Me.Columns("TOTAL")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnPATENTE = New Global.System.Data.DataColumn("PATENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATENTE)
            Me.columnAGENTE = New Global.System.Data.DataColumn("AGENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGENTE)
            Me.columnFEMISION = New Global.System.Data.DataColumn("FEMISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEMISION)
            Me.columnTIPOMANIOBRA = New Global.System.Data.DataColumn("TIPOMANIOBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOMANIOBRA)
            Me.columnVIAJE = New Global.System.Data.DataColumn("VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIAJE)
            Me.columnPARTIDAS = New Global.System.Data.DataColumn("PARTIDAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIDAS)
            Me.columnPTOORIGEN = New Global.System.Data.DataColumn("PTOORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTOORIGEN)
            Me.columnIDMCIA = New Global.System.Data.DataColumn("IDMCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDMCIA)
            Me.columnALM1 = New Global.System.Data.DataColumn("ALM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALM1)
            Me.columnDIAS1 = New Global.System.Data.DataColumn("DIAS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIAS1)
            Me.columnALM2 = New Global.System.Data.DataColumn("ALM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALM2)
            Me.columnDIAS2 = New Global.System.Data.DataColumn("DIAS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIAS2)
            Me.columnALM3 = New Global.System.Data.DataColumn("ALM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALM3)
            Me.columnDIAS3 = New Global.System.Data.DataColumn("DIAS3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIAS3)
            Me.columnIMPALM = New Global.System.Data.DataColumn("IMPALM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPALM)
            Me.columnDESCUENTO = New Global.System.Data.DataColumn("DESCUENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCUENTO)
            Me.columnINTERESES = New Global.System.Data.DataColumn("INTERESES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTERESES)
            Me.columnSUBTOTAL = New Global.System.Data.DataColumn("SUBTOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTAL)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columnPATENTE.Caption = "AATRAQUE"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewPROFORMA_ALMRow() As PROFORMA_ALMRow
            Return CType(Me.NewRow, PROFORMA_ALMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROFORMA_ALMRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROFORMA_ALMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROFORMA_ALMRowChangedEvent) Is Nothing) Then
                RaiseEvent PROFORMA_ALMRowChanged(Me, New PROFORMA_ALMRowChangeEvent(CType(e.Row, PROFORMA_ALMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROFORMA_ALMRowChangingEvent) Is Nothing) Then
                RaiseEvent PROFORMA_ALMRowChanging(Me, New PROFORMA_ALMRowChangeEvent(CType(e.Row, PROFORMA_ALMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PROFORMA_ALMRowDeletedEvent) Is Nothing) Then
                RaiseEvent PROFORMA_ALMRowDeleted(Me, New PROFORMA_ALMRowChangeEvent(CType(e.Row, PROFORMA_ALMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PROFORMA_ALMRowDeletingEvent) Is Nothing) Then
                RaiseEvent PROFORMA_ALMRowDeleting(Me, New PROFORMA_ALMRowChangeEvent(CType(e.Row, PROFORMA_ALMRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovePROFORMA_ALMRow(ByVal row As PROFORMA_ALMRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "PROFORMA_ALMDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class LIBERACIONESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnVID As Global.System.Data.DataColumn

        Private columnTIPO_MANIOBRA As Global.System.Data.DataColumn

        Private columnPUERTO As Global.System.Data.DataColumn

        Private columnID_MCIA As Global.System.Data.DataColumn

        Private columnPTDA_MCIA As Global.System.Data.DataColumn

        Private columnCANTIDAD As Global.System.Data.DataColumn

        Private columnPESO As Global.System.Data.DataColumn

        Private columnTIPO_MERCANCIA As Global.System.Data.DataColumn

        Private columnMARCA As Global.System.Data.DataColumn

        Private columnDESC_MCIA As Global.System.Data.DataColumn

        Private columnDESC_EMBALAJE As Global.System.Data.DataColumn

        Private columnEXISTENCIA As Global.System.Data.DataColumn

        Private columnEXISTENCIA_PESO As Global.System.Data.DataColumn

        Private columnFOLIO As Global.System.Data.DataColumn

        Private columnNOM_PUERTO As Global.System.Data.DataColumn

        Private columnREGIMEN As Global.System.Data.DataColumn

        Private columnNUM_CONT As Global.System.Data.DataColumn

        Private columnEMBALAJE As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "LIBERACIONES"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIPO_MANIOBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_MANIOBRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ID_MCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_MCIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PTDA_MCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTDA_MCIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TIPO_MERCANCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_MERCANCIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MARCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARCA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESC_MCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESC_MCIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DESC_EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESC_EMBALAJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EXISTENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXISTENCIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EXISTENCIA_PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXISTENCIA_PESO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FOLIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NOM_PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOM_PUERTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property REGIMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGIMEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NUM_CONTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_CONT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBALAJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As LIBERACIONESRow
            Get
                Return CType(Me.Rows(index), LIBERACIONESRow)
            End Get
        End Property

        Public Event LIBERACIONESRowChanging As LIBERACIONESRowChangeEventHandler

        Public Event LIBERACIONESRowChanged As LIBERACIONESRowChangeEventHandler

        Public Event LIBERACIONESRowDeleting As LIBERACIONESRowChangeEventHandler

        Public Event LIBERACIONESRowDeleted As LIBERACIONESRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddLIBERACIONESRow(ByVal row As LIBERACIONESRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddLIBERACIONESRow( _
                    ByVal VID As String, _
                    ByVal TIPO_MANIOBRA As String, _
                    ByVal PUERTO As String, _
                    ByVal ID_MCIA As String, _
                    ByVal PTDA_MCIA As String, _
                    ByVal CANTIDAD As String, _
                    ByVal PESO As String, _
                    ByVal TIPO_MERCANCIA As String, _
                    ByVal MARCA As String, _
                    ByVal DESC_MCIA As String, _
                    ByVal DESC_EMBALAJE As String, _
                    ByVal EXISTENCIA As String, _
                    ByVal EXISTENCIA_PESO As String, _
                    ByVal FOLIO As String, _
                    ByVal NOM_PUERTO As String, _
                    ByVal REGIMEN As String, _
                    ByVal NUM_CONT As String, _
                    ByVal EMBALAJE As String) As LIBERACIONESRow
            Dim rowLIBERACIONESRow As LIBERACIONESRow = CType(Me.NewRow, LIBERACIONESRow)
            Dim columnValuesArray() As Object = New Object() {VID, TIPO_MANIOBRA, PUERTO, ID_MCIA, PTDA_MCIA, CANTIDAD, PESO, TIPO_MERCANCIA, MARCA, DESC_MCIA, DESC_EMBALAJE, EXISTENCIA, EXISTENCIA_PESO, FOLIO, NOM_PUERTO, REGIMEN, NUM_CONT, EMBALAJE}
            rowLIBERACIONESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLIBERACIONESRow)
            Return rowLIBERACIONESRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LIBERACIONESDataTable = CType(MyBase.Clone, LIBERACIONESDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LIBERACIONESDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnVID = Me.Columns("VID")
            Me.columnTIPO_MANIOBRA = Me.Columns("TIPO_MANIOBRA")
            Me.columnPUERTO = Me.Columns("PUERTO")
            Me.columnID_MCIA = Me.Columns("ID_MCIA")
            Me.columnPTDA_MCIA = Me.Columns("PTDA_MCIA")
            Me.columnCANTIDAD = Me.Columns("CANTIDAD")
            Me.columnPESO = Me.Columns("PESO")
            Me.columnTIPO_MERCANCIA = Me.Columns("TIPO_MERCANCIA")
            Me.columnMARCA = Me.Columns("MARCA")
            Me.columnDESC_MCIA = Me.Columns("DESC_MCIA")
            Me.columnDESC_EMBALAJE = Me.Columns("DESC_EMBALAJE")
            Me.columnEXISTENCIA = Me.Columns("EXISTENCIA")
            Me.columnEXISTENCIA_PESO = Me.Columns("EXISTENCIA_PESO")
            Me.columnFOLIO = Me.Columns("FOLIO")
            Me.columnNOM_PUERTO = Me.Columns("NOM_PUERTO")
            Me.columnREGIMEN = Me.Columns("REGIMEN")
            Me.columnNUM_CONT = Me.Columns("NUM_CONT")
            Me.columnEMBALAJE = Me.Columns("EMBALAJE")
        End Sub

    End Class

End Class
