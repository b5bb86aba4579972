Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBO_IMPRESIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnFECHA_CREACION = New Global.System.Data.DataColumn("FECHA_CREACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_CREACION)
            Me.columnEMISOR = New Global.System.Data.DataColumn("EMISOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMISOR)
            Me.columnVIAJE = New Global.System.Data.DataColumn("VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIAJE)
            Me.columnIDBUQUE = New Global.System.Data.DataColumn("IDBUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDBUQUE)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnBANDERA = New Global.System.Data.DataColumn("BANDERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANDERA)
            Me.columnTRB = New Global.System.Data.DataColumn("TRB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRB)
            Me.columnTRN = New Global.System.Data.DataColumn("TRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRN)
            Me.columnESLORA = New Global.System.Data.DataColumn("ESLORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESLORA)
            Me.columnCALADO = New Global.System.Data.DataColumn("CALADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALADO)
            Me.columnLETRADELLAMADA = New Global.System.Data.DataColumn("LETRADELLAMADA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLETRADELLAMADA)
            Me.columnMANGA = New Global.System.Data.DataColumn("MANGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANGA)
            Me.columnF_ETA = New Global.System.Data.DataColumn("F_ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_ETA)
            Me.columnF_ETF = New Global.System.Data.DataColumn("F_ETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_ETF)
            Me.columnPAISORIGEN = New Global.System.Data.DataColumn("PAISORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAISORIGEN)
            Me.columnPAISDESTINO = New Global.System.Data.DataColumn("PAISDESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAISDESTINO)
            Me.columnPUERTOORIGEN = New Global.System.Data.DataColumn("PUERTOORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTOORIGEN)
            Me.columnPUERTODESTINO = New Global.System.Data.DataColumn("PUERTODESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUERTODESTINO)
            Me.columnCTEAFACTURAR = New Global.System.Data.DataColumn("CTEAFACTURAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTEAFACTURAR)
            Me.columnTIPOCARGAIMPO = New Global.System.Data.DataColumn("TIPOCARGAIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOCARGAIMPO)
            Me.columnTIPOCARGAEXPO = New Global.System.Data.DataColumn("TIPOCARGAEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOCARGAEXPO)
            Me.columnDESCRIPCARGAIMPO = New Global.System.Data.DataColumn("DESCRIPCARGAIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCARGAIMPO)
            Me.columnDESCRIPCARGAEXPO = New Global.System.Data.DataColumn("DESCRIPCARGAEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCARGAEXPO)
            Me.columnTONESTIMADAIMPO = New Global.System.Data.DataColumn("TONESTIMADAIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONESTIMADAIMPO)
            Me.columnTONESTIMADAEXPO = New Global.System.Data.DataColumn("TONESTIMADAEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONESTIMADAEXPO)
            Me.columnDESGPREVIMPO = New Global.System.Data.DataColumn("DESGPREVIMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESGPREVIMPO)
            Me.columnCARGPREVEXPO = New Global.System.Data.DataColumn("CARGPREVEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARGPREVEXPO)
            Me.columnMMSI = New Global.System.Data.DataColumn("MMSI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMSI)
            Me.columnREMOLCADOR = New Global.System.Data.DataColumn("REMOLCADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREMOLCADOR)
            Me.columnPILOTOS = New Global.System.Data.DataColumn("PILOTOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPILOTOS)
            Me.columnTIPOCARGACABENT = New Global.System.Data.DataColumn("TIPOCARGACABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOCARGACABENT)
            Me.columnTIPOCARGACABSAL = New Global.System.Data.DataColumn("TIPOCARGACABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPOCARGACABSAL)
            Me.columnDESCRIPCARGACABENT = New Global.System.Data.DataColumn("DESCRIPCARGACABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCARGACABENT)
            Me.columnDESCRIPCARGACABSAL = New Global.System.Data.DataColumn("DESCRIPCARGACABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCARGACABSAL)
            Me.columnTONESTIMADACABENT = New Global.System.Data.DataColumn("TONESTIMADACABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONESTIMADACABENT)
            Me.columnTONESTIMADACABSAL = New Global.System.Data.DataColumn("TONESTIMADACABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONESTIMADACABSAL)
            Me.columnDESGPREVCABENT = New Global.System.Data.DataColumn("DESGPREVCABENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESGPREVCABENT)
            Me.columnCARGPREVCABSAL = New Global.System.Data.DataColumn("CARGPREVCABSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARGPREVCABSAL)
            Me.columnOBSERVACIONES = New Global.System.Data.DataColumn("OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVACIONES)
            Me.columnFIRMA = New Global.System.Data.DataColumn("FIRMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODIGO}, false))
            Me.columnCODIGO.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAVISOARRIBO_IMPRESIONRow() As AVISOARRIBO_IMPRESIONRow
            Return CType(Me.NewRow,AVISOARRIBO_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AVISOARRIBO_IMPRESIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AVISOARRIBO_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AVISOARRIBO_IMPRESIONRowChangedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_IMPRESIONRowChanged(Me, New AVISOARRIBO_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AVISOARRIBO_IMPRESIONRowChangingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_IMPRESIONRowChanging(Me, New AVISOARRIBO_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AVISOARRIBO_IMPRESIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_IMPRESIONRowDeleted(Me, New AVISOARRIBO_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AVISOARRIBO_IMPRESIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_IMPRESIONRowDeleting(Me, New AVISOARRIBO_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAVISOARRIBO_IMPRESIONRow(ByVal row As AVISOARRIBO_IMPRESIONRow)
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
            attribute2.FixedValue = "AVISOARRIBO_IMPRESIONDataTable"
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
    Partial Public Class AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnIDOPERACION As Global.System.Data.DataColumn
        
        Private columnOPERACION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AVISOARRIBO_OP_BUQUE_IMPRESION"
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
        Public ReadOnly Property IDOPERACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDOPERACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPERACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPERACION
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AVISOARRIBO_OP_BUQUE_IMPRESIONRow
            Get
                Return CType(Me.Rows(index),AVISOARRIBO_OP_BUQUE_IMPRESIONRow)
            End Get
        End Property
        
        Public Event AVISOARRIBO_OP_BUQUE_IMPRESIONRowChanging As AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_OP_BUQUE_IMPRESIONRowChanged As AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_OP_BUQUE_IMPRESIONRowDeleting As AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_OP_BUQUE_IMPRESIONRowDeleted As AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAVISOARRIBO_OP_BUQUE_IMPRESIONRow(ByVal row As AVISOARRIBO_OP_BUQUE_IMPRESIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAVISOARRIBO_OP_BUQUE_IMPRESIONRow(ByVal parentAVISOARRIBO_IMPRESIONRowByFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION As AVISOARRIBO_IMPRESIONRow, ByVal IDOPERACION As String, ByVal OPERACION As String) As AVISOARRIBO_OP_BUQUE_IMPRESIONRow
            Dim rowAVISOARRIBO_OP_BUQUE_IMPRESIONRow As AVISOARRIBO_OP_BUQUE_IMPRESIONRow = CType(Me.NewRow,AVISOARRIBO_OP_BUQUE_IMPRESIONRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDOPERACION, OPERACION}
            If (Not (parentAVISOARRIBO_IMPRESIONRowByFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION) Is Nothing) Then
                columnValuesArray(0) = parentAVISOARRIBO_IMPRESIONRowByFK_AVISOARRIBO_IMPRESION_AVISOARRIBO_OP_BUQUE_IMPRESION(0)
            End If
            rowAVISOARRIBO_OP_BUQUE_IMPRESIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAVISOARRIBO_OP_BUQUE_IMPRESIONRow)
            Return rowAVISOARRIBO_OP_BUQUE_IMPRESIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable = CType(MyBase.Clone,AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AVISOARRIBO_OP_BUQUE_IMPRESIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnIDOPERACION = MyBase.Columns("IDOPERACION")
            Me.columnOPERACION = MyBase.Columns("OPERACION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnIDOPERACION = New Global.System.Data.DataColumn("IDOPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDOPERACION)
            Me.columnOPERACION = New Global.System.Data.DataColumn("OPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERACION)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAVISOARRIBO_OP_BUQUE_IMPRESIONRow() As AVISOARRIBO_OP_BUQUE_IMPRESIONRow
            Return CType(Me.NewRow,AVISOARRIBO_OP_BUQUE_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AVISOARRIBO_OP_BUQUE_IMPRESIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AVISOARRIBO_OP_BUQUE_IMPRESIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_OP_BUQUE_IMPRESIONRowChanged(Me, New AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_OP_BUQUE_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_OP_BUQUE_IMPRESIONRowChanging(Me, New AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_OP_BUQUE_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AVISOARRIBO_OP_BUQUE_IMPRESIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_OP_BUQUE_IMPRESIONRowDeleted(Me, New AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_OP_BUQUE_IMPRESIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AVISOARRIBO_OP_BUQUE_IMPRESIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_OP_BUQUE_IMPRESIONRowDeleting(Me, New AVISOARRIBO_OP_BUQUE_IMPRESIONRowChangeEvent(CType(e.Row,AVISOARRIBO_OP_BUQUE_IMPRESIONRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
