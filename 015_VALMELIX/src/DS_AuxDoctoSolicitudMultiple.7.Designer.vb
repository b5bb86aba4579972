Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DESCMERCANCIADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDESCMERCANCIARow(ByVal row As DESCMERCANCIARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDESCMERCANCIARow(ByVal MARCASYNUMEROS As String, ByVal CAPACIDAD As String, ByVal SELLOS As String, ByVal PESONETOMERC As String, ByVal TARACONTENEDOR As String, ByVal PESOBRUTO As String, ByVal TIPO As String, ByVal IMO As String, ByVal UN As String, ByVal TOTAL As String, ByVal FOLIOS23 As String) As DESCMERCANCIARow
            Dim rowDESCMERCANCIARow As DESCMERCANCIARow = CType(Me.NewRow,DESCMERCANCIARow)
            Dim columnValuesArray() As Object = New Object() {MARCASYNUMEROS, CAPACIDAD, SELLOS, PESONETOMERC, TARACONTENEDOR, PESOBRUTO, TIPO, IMO, UN, TOTAL, FOLIOS23}
            rowDESCMERCANCIARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDESCMERCANCIARow)
            Return rowDESCMERCANCIARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DESCMERCANCIADataTable = CType(MyBase.Clone,DESCMERCANCIADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DESCMERCANCIADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMARCASYNUMEROS = MyBase.Columns("MARCASYNUMEROS")
            Me.columnCAPACIDAD = MyBase.Columns("CAPACIDAD")
            Me.columnSELLOS = MyBase.Columns("SELLOS")
            Me.columnPESONETOMERC = MyBase.Columns("PESONETOMERC")
            Me.columnTARACONTENEDOR = MyBase.Columns("TARACONTENEDOR")
            Me.columnPESOBRUTO = MyBase.Columns("PESOBRUTO")
            Me.columnTIPO = MyBase.Columns("TIPO")
            Me.columnIMO = MyBase.Columns("IMO")
            Me.columnUN = MyBase.Columns("UN")
            Me.columnTOTAL = MyBase.Columns("TOTAL")
            Me.columnFOLIOS23 = MyBase.Columns("FOLIOS23")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMARCASYNUMEROS = New Global.System.Data.DataColumn("MARCASYNUMEROS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARCASYNUMEROS)
            Me.columnCAPACIDAD = New Global.System.Data.DataColumn("CAPACIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPACIDAD)
            Me.columnSELLOS = New Global.System.Data.DataColumn("SELLOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELLOS)
            Me.columnPESONETOMERC = New Global.System.Data.DataColumn("PESONETOMERC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESONETOMERC)
            Me.columnTARACONTENEDOR = New Global.System.Data.DataColumn("TARACONTENEDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARACONTENEDOR)
            Me.columnPESOBRUTO = New Global.System.Data.DataColumn("PESOBRUTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESOBRUTO)
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnIMO = New Global.System.Data.DataColumn("IMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMO)
            Me.columnUN = New Global.System.Data.DataColumn("UN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUN)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columnFOLIOS23 = New Global.System.Data.DataColumn("FOLIOS23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIOS23)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDESCMERCANCIARow() As DESCMERCANCIARow
            Return CType(Me.NewRow,DESCMERCANCIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DESCMERCANCIARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DESCMERCANCIARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DESCMERCANCIARowChangedEvent) Is Nothing) Then
                RaiseEvent DESCMERCANCIARowChanged(Me, New DESCMERCANCIARowChangeEvent(CType(e.Row,DESCMERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DESCMERCANCIARowChangingEvent) Is Nothing) Then
                RaiseEvent DESCMERCANCIARowChanging(Me, New DESCMERCANCIARowChangeEvent(CType(e.Row,DESCMERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DESCMERCANCIARowDeletedEvent) Is Nothing) Then
                RaiseEvent DESCMERCANCIARowDeleted(Me, New DESCMERCANCIARowChangeEvent(CType(e.Row,DESCMERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DESCMERCANCIARowDeletingEvent) Is Nothing) Then
                RaiseEvent DESCMERCANCIARowDeleting(Me, New DESCMERCANCIARowChangeEvent(CType(e.Row,DESCMERCANCIARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDESCMERCANCIARow(ByVal row As DESCMERCANCIARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_AuxDoctoSolicitudMultiple = New DS_AuxDoctoSolicitudMultiple()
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
            attribute2.FixedValue = "DESCMERCANCIADataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SOLMULTIPLEVEHICULO_DUPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNidPadre As Global.System.Data.DataColumn
        
        Private columnPtda As Global.System.Data.DataColumn
        
        Private columnFolioDeposito As Global.System.Data.DataColumn
        
        Private columnBuque As Global.System.Data.DataColumn
        
        Private columnVin As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SOLMULTIPLEVEHICULO_DUP"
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
        Public ReadOnly Property FolioDepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioDeposito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOLMULTIPLEVEHICULO_DUPRow
            Get
                Return CType(Me.Rows(index),SOLMULTIPLEVEHICULO_DUPRow)
            End Get
        End Property
        
        Public Event SOLMULTIPLEVEHICULO_DUPRowChanging As SOLMULTIPLEVEHICULO_DUPRowChangeEventHandler
        
        Public Event SOLMULTIPLEVEHICULO_DUPRowChanged As SOLMULTIPLEVEHICULO_DUPRowChangeEventHandler
        
        Public Event SOLMULTIPLEVEHICULO_DUPRowDeleting As SOLMULTIPLEVEHICULO_DUPRowChangeEventHandler
        
        Public Event SOLMULTIPLEVEHICULO_DUPRowDeleted As SOLMULTIPLEVEHICULO_DUPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSOLMULTIPLEVEHICULO_DUPRow(ByVal row As SOLMULTIPLEVEHICULO_DUPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSOLMULTIPLEVEHICULO_DUPRow(ByVal NidPadre As String, ByVal Ptda As String, ByVal FolioDeposito As String, ByVal Buque As String, ByVal Vin As String, ByVal Marca As String, ByVal Modelo As String, ByVal Peso As String) As SOLMULTIPLEVEHICULO_DUPRow
            Dim rowSOLMULTIPLEVEHICULO_DUPRow As SOLMULTIPLEVEHICULO_DUPRow = CType(Me.NewRow,SOLMULTIPLEVEHICULO_DUPRow)
            Dim columnValuesArray() As Object = New Object() {NidPadre, Ptda, FolioDeposito, Buque, Vin, Marca, Modelo, Peso}
            rowSOLMULTIPLEVEHICULO_DUPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSOLMULTIPLEVEHICULO_DUPRow)
            Return rowSOLMULTIPLEVEHICULO_DUPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SOLMULTIPLEVEHICULO_DUPDataTable = CType(MyBase.Clone,SOLMULTIPLEVEHICULO_DUPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOLMULTIPLEVEHICULO_DUPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNidPadre = MyBase.Columns("NidPadre")
            Me.columnPtda = MyBase.Columns("Ptda")
            Me.columnFolioDeposito = MyBase.Columns("FolioDeposito")
            Me.columnBuque = MyBase.Columns("Buque")
            Me.columnVin = MyBase.Columns("Vin")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnPeso = MyBase.Columns("Peso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNidPadre = New Global.System.Data.DataColumn("NidPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNidPadre)
            Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda)
            Me.columnFolioDeposito = New Global.System.Data.DataColumn("FolioDeposito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioDeposito)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnVin = New Global.System.Data.DataColumn("Vin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVin)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnFolioDeposito.Caption = "Folio de Ingreso Existente"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLMULTIPLEVEHICULO_DUPRow() As SOLMULTIPLEVEHICULO_DUPRow
            Return CType(Me.NewRow,SOLMULTIPLEVEHICULO_DUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLMULTIPLEVEHICULO_DUPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLMULTIPLEVEHICULO_DUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOLMULTIPLEVEHICULO_DUPRowChangedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULO_DUPRowChanged(Me, New SOLMULTIPLEVEHICULO_DUPRowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULO_DUPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOLMULTIPLEVEHICULO_DUPRowChangingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULO_DUPRowChanging(Me, New SOLMULTIPLEVEHICULO_DUPRowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULO_DUPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOLMULTIPLEVEHICULO_DUPRowDeletedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULO_DUPRowDeleted(Me, New SOLMULTIPLEVEHICULO_DUPRowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULO_DUPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOLMULTIPLEVEHICULO_DUPRowDeletingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLEVEHICULO_DUPRowDeleting(Me, New SOLMULTIPLEVEHICULO_DUPRowChangeEvent(CType(e.Row,SOLMULTIPLEVEHICULO_DUPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLMULTIPLEVEHICULO_DUPRow(ByVal row As SOLMULTIPLEVEHICULO_DUPRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
