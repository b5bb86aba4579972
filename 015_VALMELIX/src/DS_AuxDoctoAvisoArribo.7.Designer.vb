Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAVIERAS_SELECTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOM_NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOM_NAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIP_NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIP_NAVIERA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAVIERAS_SELECTRow
            Get
                Return CType(Me.Rows(index),NAVIERAS_SELECTRow)
            End Get
        End Property
        
        Public Event NAVIERAS_SELECTRowChanging As NAVIERAS_SELECTRowChangeEventHandler
        
        Public Event NAVIERAS_SELECTRowChanged As NAVIERAS_SELECTRowChangeEventHandler
        
        Public Event NAVIERAS_SELECTRowDeleting As NAVIERAS_SELECTRowChangeEventHandler
        
        Public Event NAVIERAS_SELECTRowDeleted As NAVIERAS_SELECTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNAVIERAS_SELECTRow(ByVal row As NAVIERAS_SELECTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNAVIERAS_SELECTRow(ByVal NAVIERA As String, ByVal NOM_NAVIERA As String, ByVal SIP_NAVIERA As String) As NAVIERAS_SELECTRow
            Dim rowNAVIERAS_SELECTRow As NAVIERAS_SELECTRow = CType(Me.NewRow,NAVIERAS_SELECTRow)
            Dim columnValuesArray() As Object = New Object() {NAVIERA, NOM_NAVIERA, SIP_NAVIERA}
            rowNAVIERAS_SELECTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAVIERAS_SELECTRow)
            Return rowNAVIERAS_SELECTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAVIERAS_SELECTDataTable = CType(MyBase.Clone,NAVIERAS_SELECTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAVIERAS_SELECTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
            Me.columnNOM_NAVIERA = MyBase.Columns("NOM_NAVIERA")
            Me.columnSIP_NAVIERA = MyBase.Columns("SIP_NAVIERA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
            Me.columnNOM_NAVIERA = New Global.System.Data.DataColumn("NOM_NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM_NAVIERA)
            Me.columnSIP_NAVIERA = New Global.System.Data.DataColumn("SIP_NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIP_NAVIERA)
            Me.columnNAVIERA.Caption = "NID"
            Me.columnNOM_NAVIERA.Caption = "Nombre Naviera"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNAVIERAS_SELECTRow() As NAVIERAS_SELECTRow
            Return CType(Me.NewRow,NAVIERAS_SELECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAVIERAS_SELECTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAVIERAS_SELECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NAVIERAS_SELECTRowChangedEvent) Is Nothing) Then
                RaiseEvent NAVIERAS_SELECTRowChanged(Me, New NAVIERAS_SELECTRowChangeEvent(CType(e.Row,NAVIERAS_SELECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAVIERAS_SELECTRowChangingEvent) Is Nothing) Then
                RaiseEvent NAVIERAS_SELECTRowChanging(Me, New NAVIERAS_SELECTRowChangeEvent(CType(e.Row,NAVIERAS_SELECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAVIERAS_SELECTRowDeletedEvent) Is Nothing) Then
                RaiseEvent NAVIERAS_SELECTRowDeleted(Me, New NAVIERAS_SELECTRowChangeEvent(CType(e.Row,NAVIERAS_SELECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAVIERAS_SELECTRowDeletingEvent) Is Nothing) Then
                RaiseEvent NAVIERAS_SELECTRowDeleting(Me, New NAVIERAS_SELECTRowChangeEvent(CType(e.Row,NAVIERAS_SELECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNAVIERAS_SELECTRow(ByVal row As NAVIERAS_SELECTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_AuxDoctoAvisoArribo = New DS_AuxDoctoAvisoArribo()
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
            attribute2.FixedValue = "NAVIERAS_SELECTDataTable"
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
    Partial Public Class AVISOARRIBO_NAV_IMPRESIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnIDNAVIERA As Global.System.Data.DataColumn
        
        Private columnNAVIERA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AVISOARRIBO_NAV_IMPRESION"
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
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDNAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVIERA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AVISOARRIBO_NAV_IMPRESIONRow
            Get
                Return CType(Me.Rows(index),AVISOARRIBO_NAV_IMPRESIONRow)
            End Get
        End Property
        
        Public Event AVISOARRIBO_NAV_IMPRESIONRowChanging As AVISOARRIBO_NAV_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_NAV_IMPRESIONRowChanged As AVISOARRIBO_NAV_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_NAV_IMPRESIONRowDeleting As AVISOARRIBO_NAV_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_NAV_IMPRESIONRowDeleted As AVISOARRIBO_NAV_IMPRESIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAVISOARRIBO_NAV_IMPRESIONRow(ByVal row As AVISOARRIBO_NAV_IMPRESIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAVISOARRIBO_NAV_IMPRESIONRow(ByVal parentAVISOARRIBO_IMPRESIONRowByFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION As AVISOARRIBO_IMPRESIONRow, ByVal IDNAVIERA As String, ByVal NAVIERA As String) As AVISOARRIBO_NAV_IMPRESIONRow
            Dim rowAVISOARRIBO_NAV_IMPRESIONRow As AVISOARRIBO_NAV_IMPRESIONRow = CType(Me.NewRow,AVISOARRIBO_NAV_IMPRESIONRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDNAVIERA, NAVIERA}
            If (Not (parentAVISOARRIBO_IMPRESIONRowByFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION) Is Nothing) Then
                columnValuesArray(0) = parentAVISOARRIBO_IMPRESIONRowByFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION(0)
            End If
            rowAVISOARRIBO_NAV_IMPRESIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAVISOARRIBO_NAV_IMPRESIONRow)
            Return rowAVISOARRIBO_NAV_IMPRESIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AVISOARRIBO_NAV_IMPRESIONDataTable = CType(MyBase.Clone,AVISOARRIBO_NAV_IMPRESIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AVISOARRIBO_NAV_IMPRESIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnIDNAVIERA = MyBase.Columns("IDNAVIERA")
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnIDNAVIERA = New Global.System.Data.DataColumn("IDNAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNAVIERA)
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAVISOARRIBO_NAV_IMPRESIONRow() As AVISOARRIBO_NAV_IMPRESIONRow
            Return CType(Me.NewRow,AVISOARRIBO_NAV_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AVISOARRIBO_NAV_IMPRESIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AVISOARRIBO_NAV_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AVISOARRIBO_NAV_IMPRESIONRowChangedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAV_IMPRESIONRowChanged(Me, New AVISOARRIBO_NAV_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_NAV_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AVISOARRIBO_NAV_IMPRESIONRowChangingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAV_IMPRESIONRowChanging(Me, New AVISOARRIBO_NAV_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_NAV_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AVISOARRIBO_NAV_IMPRESIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAV_IMPRESIONRowDeleted(Me, New AVISOARRIBO_NAV_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_NAV_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AVISOARRIBO_NAV_IMPRESIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAV_IMPRESIONRowDeleting(Me, New AVISOARRIBO_NAV_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_NAV_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAVISOARRIBO_NAV_IMPRESIONRow(ByVal row As AVISOARRIBO_NAV_IMPRESIONRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
