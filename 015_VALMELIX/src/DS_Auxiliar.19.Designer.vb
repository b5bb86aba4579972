Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MCIA_CLIENTE_SELDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event MCIA_CLIENTE_SELRowDeleting As MCIA_CLIENTE_SELRowChangeEventHandler
        
        Public Event MCIA_CLIENTE_SELRowDeleted As MCIA_CLIENTE_SELRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMCIA_CLIENTE_SELRow(ByVal row As MCIA_CLIENTE_SELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMCIA_CLIENTE_SELRow(ByVal vid As String, ByVal tipo_maniobra As String, ByVal id_mcia As String, ByVal cliente_facturar As String, ByVal rfc_cliente As String) As MCIA_CLIENTE_SELRow
            Dim rowMCIA_CLIENTE_SELRow As MCIA_CLIENTE_SELRow = CType(Me.NewRow,MCIA_CLIENTE_SELRow)
            Dim columnValuesArray() As Object = New Object() {vid, tipo_maniobra, id_mcia, cliente_facturar, rfc_cliente}
            rowMCIA_CLIENTE_SELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMCIA_CLIENTE_SELRow)
            Return rowMCIA_CLIENTE_SELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MCIA_CLIENTE_SELDataTable = CType(MyBase.Clone,MCIA_CLIENTE_SELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MCIA_CLIENTE_SELDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnvid = MyBase.Columns("vid")
            Me.columntipo_maniobra = MyBase.Columns("tipo_maniobra")
            Me.columnid_mcia = MyBase.Columns("id_mcia")
            Me.columncliente_facturar = MyBase.Columns("cliente_facturar")
            Me.columnrfc_cliente = MyBase.Columns("rfc_cliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnvid = New Global.System.Data.DataColumn("vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvid)
            Me.columntipo_maniobra = New Global.System.Data.DataColumn("tipo_maniobra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_maniobra)
            Me.columnid_mcia = New Global.System.Data.DataColumn("id_mcia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_mcia)
            Me.columncliente_facturar = New Global.System.Data.DataColumn("cliente_facturar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_facturar)
            Me.columnrfc_cliente = New Global.System.Data.DataColumn("rfc_cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrfc_cliente)
            Me.columnvid.Caption = "Viaje"
            Me.columntipo_maniobra.Caption = "Tipo de Maniobra"
            Me.columnid_mcia.Caption = "Conocimiento o Folio"
            Me.columncliente_facturar.Caption = "Cliente Facturar"
            Me.columnrfc_cliente.Caption = "Rfc Cliente"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMCIA_CLIENTE_SELRow() As MCIA_CLIENTE_SELRow
            Return CType(Me.NewRow,MCIA_CLIENTE_SELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MCIA_CLIENTE_SELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MCIA_CLIENTE_SELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MCIA_CLIENTE_SELRowChangedEvent) Is Nothing) Then
                RaiseEvent MCIA_CLIENTE_SELRowChanged(Me, New MCIA_CLIENTE_SELRowChangeEvent(CType(e.Row,MCIA_CLIENTE_SELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MCIA_CLIENTE_SELRowChangingEvent) Is Nothing) Then
                RaiseEvent MCIA_CLIENTE_SELRowChanging(Me, New MCIA_CLIENTE_SELRowChangeEvent(CType(e.Row,MCIA_CLIENTE_SELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MCIA_CLIENTE_SELRowDeletedEvent) Is Nothing) Then
                RaiseEvent MCIA_CLIENTE_SELRowDeleted(Me, New MCIA_CLIENTE_SELRowChangeEvent(CType(e.Row,MCIA_CLIENTE_SELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MCIA_CLIENTE_SELRowDeletingEvent) Is Nothing) Then
                RaiseEvent MCIA_CLIENTE_SELRowDeleting(Me, New MCIA_CLIENTE_SELRowChangeEvent(CType(e.Row,MCIA_CLIENTE_SELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMCIA_CLIENTE_SELRow(ByVal row As MCIA_CLIENTE_SELRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Auxiliar = New DS_Auxiliar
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
            attribute2.FixedValue = "MCIA_CLIENTE_SELDataTable"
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
    Partial Public Class PLANEACIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDVIAJE As Global.System.Data.DataColumn
        
        Private columnNOMBRE_BUQUE As Global.System.Data.DataColumn
        
        Private columnFETA As Global.System.Data.DataColumn
        
        Private columnFETF As Global.System.Data.DataColumn
        
        Private columnFINIOP As Global.System.Data.DataColumn
        
        Private columnFFINOP As Global.System.Data.DataColumn
        
        Private columnFATRAQUEPOSIBLE As Global.System.Data.DataColumn
        
        Private columnTOTAL_GANCHOS As Global.System.Data.DataColumn
        
        Private columnTOTAL_TONELADAS As Global.System.Data.DataColumn
        
        Private columnPCTCAMION As Global.System.Data.DataColumn
        
        Private columnPCTFFCC As Global.System.Data.DataColumn
        
        Private columnPCTALMACEN As Global.System.Data.DataColumn
        
        Private columnCANTIDAD_CAMION As Global.System.Data.DataColumn
        
        Private columnCANTIDAD_FFCC As Global.System.Data.DataColumn
        
        Private columnDOCUMENTO_CODIGO As Global.System.Data.DataColumn
        
        Private columnDOCUMENTO_USUARIO As Global.System.Data.DataColumn
        
        Private columnDOCUMENTO_FECHA As Global.System.Data.DataColumn
        
        Private columnOBSERVACIONES As Global.System.Data.DataColumn
        
        Private columnIMPO_TOTAL_GANCHOS As Global.System.Data.DataColumn
        
        Private columnIMPO_TOTAL_TONELADAS As Global.System.Data.DataColumn
        
        Private columnIMPO_PCT_CAMION As Global.System.Data.DataColumn
        
        Private columnIMPO_PCT_FFCC As Global.System.Data.DataColumn
        
        Private columnIMPO_PCT_ALMACEN As Global.System.Data.DataColumn
        
        Private columnIMPO_CANTIDAD_CAMION As Global.System.Data.DataColumn
        
        Private columnIMPO_CANTIDAD_FFCC As Global.System.Data.DataColumn
        
        Private columnIMPO_OBSERVACIONES As Global.System.Data.DataColumn
        
        Private columnIMPO_FINICIOOPERACION As Global.System.Data.DataColumn
        
        Private columnIMPO_FFINOPERACION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PLANEACION"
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
        Public ReadOnly Property NIDVIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDVIAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINIOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINIOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FFINOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFINOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATRAQUEPOSIBLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATRAQUEPOSIBLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_GANCHOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_GANCHOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_TONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCTCAMIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCTCAMION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCTFFCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCTFFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCTALMACENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCTALMACEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDAD_CAMIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD_CAMION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDAD_FFCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD_FFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOCUMENTO_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENTO_CODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOCUMENTO_USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENTO_USUARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOCUMENTO_FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENTO_FECHA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSERVACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_TOTAL_GANCHOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_TOTAL_GANCHOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_TOTAL_TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_TOTAL_TONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_PCT_CAMIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_PCT_CAMION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_PCT_FFCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_PCT_FFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_PCT_ALMACENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_PCT_ALMACEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_CANTIDAD_CAMIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_CANTIDAD_CAMION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_CANTIDAD_FFCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_CANTIDAD_FFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_OBSERVACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_OBSERVACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_FINICIOOPERACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_FINICIOOPERACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_FFINOPERACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_FFINOPERACION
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PLANEACIONRow
            Get
                Return CType(Me.Rows(index),PLANEACIONRow)
            End Get
        End Property
        
        Public Event PLANEACIONRowChanging As PLANEACIONRowChangeEventHandler
        
        Public Event PLANEACIONRowChanged As PLANEACIONRowChangeEventHandler
        
        Public Event PLANEACIONRowDeleting As PLANEACIONRowChangeEventHandler
        
        Public Event PLANEACIONRowDeleted As PLANEACIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPLANEACIONRow(ByVal row As PLANEACIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPLANEACIONRow( _
                    ByVal NIDVIAJE As String,  _
                    ByVal NOMBRE_BUQUE As String,  _
                    ByVal FETA As String,  _
                    ByVal FETF As String,  _
                    ByVal FINIOP As String,  _
                    ByVal FFINOP As String,  _
                    ByVal FATRAQUEPOSIBLE As String,  _
                    ByVal TOTAL_GANCHOS As Decimal,  _
                    ByVal TOTAL_TONELADAS As Double,  _
                    ByVal PCTCAMION As Decimal,  _
                    ByVal PCTFFCC As Decimal,  _
                    ByVal PCTALMACEN As Decimal,  _
                    ByVal CANTIDAD_CAMION As Decimal,  _
                    ByVal CANTIDAD_FFCC As Decimal,  _
                    ByVal DOCUMENTO_CODIGO As String,  _
                    ByVal DOCUMENTO_USUARIO As String,  _
                    ByVal DOCUMENTO_FECHA As String,  _
                    ByVal OBSERVACIONES As String,  _
                    ByVal IMPO_TOTAL_GANCHOS As Decimal,  _
                    ByVal IMPO_TOTAL_TONELADAS As Double,  _
                    ByVal IMPO_PCT_CAMION As Decimal,  _
                    ByVal IMPO_PCT_FFCC As Decimal,  _
                    ByVal IMPO_PCT_ALMACEN As Decimal,  _
                    ByVal IMPO_CANTIDAD_CAMION As Decimal,  _
                    ByVal IMPO_CANTIDAD_FFCC As Decimal,  _
                    ByVal IMPO_OBSERVACIONES As String,  _
                    ByVal IMPO_FINICIOOPERACION As String,  _
                    ByVal IMPO_FFINOPERACION As String) As PLANEACIONRow
            Dim rowPLANEACIONRow As PLANEACIONRow = CType(Me.NewRow,PLANEACIONRow)
            Dim columnValuesArray() As Object = New Object() {NIDVIAJE, NOMBRE_BUQUE, FETA, FETF, FINIOP, FFINOP, FATRAQUEPOSIBLE, TOTAL_GANCHOS, TOTAL_TONELADAS, PCTCAMION, PCTFFCC, PCTALMACEN, CANTIDAD_CAMION, CANTIDAD_FFCC, DOCUMENTO_CODIGO, DOCUMENTO_USUARIO, DOCUMENTO_FECHA, OBSERVACIONES, IMPO_TOTAL_GANCHOS, IMPO_TOTAL_TONELADAS, IMPO_PCT_CAMION, IMPO_PCT_FFCC, IMPO_PCT_ALMACEN, IMPO_CANTIDAD_CAMION, IMPO_CANTIDAD_FFCC, IMPO_OBSERVACIONES, IMPO_FINICIOOPERACION, IMPO_FFINOPERACION}
            rowPLANEACIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPLANEACIONRow)
            Return rowPLANEACIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PLANEACIONDataTable = CType(MyBase.Clone,PLANEACIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PLANEACIONDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDVIAJE = MyBase.Columns("NIDVIAJE")
            Me.columnNOMBRE_BUQUE = MyBase.Columns("NOMBRE_BUQUE")
            Me.columnFETA = MyBase.Columns("FETA")
            Me.columnFETF = MyBase.Columns("FETF")
            Me.columnFINIOP = MyBase.Columns("FINIOP")
            Me.columnFFINOP = MyBase.Columns("FFINOP")
            Me.columnFATRAQUEPOSIBLE = MyBase.Columns("FATRAQUEPOSIBLE")
            Me.columnTOTAL_GANCHOS = MyBase.Columns("TOTAL_GANCHOS")
            Me.columnTOTAL_TONELADAS = MyBase.Columns("TOTAL_TONELADAS")
            Me.columnPCTCAMION = MyBase.Columns("PCTCAMION")
            Me.columnPCTFFCC = MyBase.Columns("PCTFFCC")
            Me.columnPCTALMACEN = MyBase.Columns("PCTALMACEN")
            Me.columnCANTIDAD_CAMION = MyBase.Columns("CANTIDAD_CAMION")
            Me.columnCANTIDAD_FFCC = MyBase.Columns("CANTIDAD_FFCC")
            Me.columnDOCUMENTO_CODIGO = MyBase.Columns("DOCUMENTO_CODIGO")
            Me.columnDOCUMENTO_USUARIO = MyBase.Columns("DOCUMENTO_USUARIO")
            Me.columnDOCUMENTO_FECHA = MyBase.Columns("DOCUMENTO_FECHA")
            Me.columnOBSERVACIONES = MyBase.Columns("OBSERVACIONES")
            Me.columnIMPO_TOTAL_GANCHOS = MyBase.Columns("IMPO_TOTAL_GANCHOS")
            Me.columnIMPO_TOTAL_TONELADAS = MyBase.Columns("IMPO_TOTAL_TONELADAS")
            Me.columnIMPO_PCT_CAMION = MyBase.Columns("IMPO_PCT_CAMION")
            Me.columnIMPO_PCT_FFCC = MyBase.Columns("IMPO_PCT_FFCC")
            Me.columnIMPO_PCT_ALMACEN = MyBase.Columns("IMPO_PCT_ALMACEN")
            Me.columnIMPO_CANTIDAD_CAMION = MyBase.Columns("IMPO_CANTIDAD_CAMION")
            Me.columnIMPO_CANTIDAD_FFCC = MyBase.Columns("IMPO_CANTIDAD_FFCC")
            Me.columnIMPO_OBSERVACIONES = MyBase.Columns("IMPO_OBSERVACIONES")
            Me.columnIMPO_FINICIOOPERACION = MyBase.Columns("IMPO_FINICIOOPERACION")
            Me.columnIMPO_FFINOPERACION = MyBase.Columns("IMPO_FFINOPERACION")
        End Sub
        
    End Class
    
End Class
