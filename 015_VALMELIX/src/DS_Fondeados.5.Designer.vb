Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAVIERADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNAVIERARow(ByVal NAVIERA As String, ByVal NOM_NAVIERA As String) As NAVIERARow
            Dim rowNAVIERARow As NAVIERARow = CType(Me.NewRow,NAVIERARow)
            Dim columnValuesArray() As Object = New Object() {NAVIERA, NOM_NAVIERA}
            rowNAVIERARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAVIERARow)
            Return rowNAVIERARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAVIERADataTable = CType(MyBase.Clone,NAVIERADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAVIERADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
            Me.columnNOM_NAVIERA = MyBase.Columns("NOM_NAVIERA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
            Me.columnNOM_NAVIERA = New Global.System.Data.DataColumn("NOM_NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM_NAVIERA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNAVIERARow() As NAVIERARow
            Return CType(Me.NewRow,NAVIERARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAVIERARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAVIERARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NAVIERARowChangedEvent) Is Nothing) Then
                RaiseEvent NAVIERARowChanged(Me, New NAVIERARowChangeEvent(CType(e.Row,NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAVIERARowChangingEvent) Is Nothing) Then
                RaiseEvent NAVIERARowChanging(Me, New NAVIERARowChangeEvent(CType(e.Row,NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAVIERARowDeletedEvent) Is Nothing) Then
                RaiseEvent NAVIERARowDeleted(Me, New NAVIERARowChangeEvent(CType(e.Row,NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAVIERARowDeletingEvent) Is Nothing) Then
                RaiseEvent NAVIERARowDeleting(Me, New NAVIERARowChangeEvent(CType(e.Row,NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNAVIERARow(ByVal row As NAVIERARow)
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
            attribute2.FixedValue = "NAVIERADataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FACTURADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAGENCIA As Global.System.Data.DataColumn
        
        Private columnBANDERA As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnCALADO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnESLORA As Global.System.Data.DataColumn
        
        Private columnFECHAATRAQUE As Global.System.Data.DataColumn
        
        Private columnFECHAFONDEO As Global.System.Data.DataColumn
        
        Private columnMUELLE As Global.System.Data.DataColumn
        
        Private columnORIGENDESTINO As Global.System.Data.DataColumn
        
        Private columnTONELADAS As Global.System.Data.DataColumn
        
        Private columnVIAJE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FACTURA"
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
        Public ReadOnly Property AGENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANDERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANDERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CALADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESLORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESLORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHAATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHAATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHAFONDEOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHAFONDEO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORIGENDESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGENDESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIAJE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FACTURARow
            Get
                Return CType(Me.Rows(index),FACTURARow)
            End Get
        End Property
        
        Public Event FACTURARowChanging As FACTURARowChangeEventHandler
        
        Public Event FACTURARowChanged As FACTURARowChangeEventHandler
        
        Public Event FACTURARowDeleting As FACTURARowChangeEventHandler
        
        Public Event FACTURARowDeleted As FACTURARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFACTURARow(ByVal row As FACTURARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFACTURARow(ByVal AGENCIA As String, ByVal BANDERA As String, ByVal BUQUE As String, ByVal CALADO As String, ByVal DESCRIPCION As String, ByVal ESLORA As String, ByVal FECHAATRAQUE As String, ByVal FECHAFONDEO As String, ByVal MUELLE As String, ByVal ORIGENDESTINO As String, ByVal TONELADAS As String, ByVal VIAJE As String) As FACTURARow
            Dim rowFACTURARow As FACTURARow = CType(Me.NewRow,FACTURARow)
            Dim columnValuesArray() As Object = New Object() {AGENCIA, BANDERA, BUQUE, CALADO, DESCRIPCION, ESLORA, FECHAATRAQUE, FECHAFONDEO, MUELLE, ORIGENDESTINO, TONELADAS, VIAJE}
            rowFACTURARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFACTURARow)
            Return rowFACTURARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FACTURADataTable = CType(MyBase.Clone,FACTURADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FACTURADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAGENCIA = MyBase.Columns("AGENCIA")
            Me.columnBANDERA = MyBase.Columns("BANDERA")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnCALADO = MyBase.Columns("CALADO")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnESLORA = MyBase.Columns("ESLORA")
            Me.columnFECHAATRAQUE = MyBase.Columns("FECHAATRAQUE")
            Me.columnFECHAFONDEO = MyBase.Columns("FECHAFONDEO")
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnORIGENDESTINO = MyBase.Columns("ORIGENDESTINO")
            Me.columnTONELADAS = MyBase.Columns("TONELADAS")
            Me.columnVIAJE = MyBase.Columns("VIAJE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAGENCIA = New Global.System.Data.DataColumn("AGENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGENCIA)
            Me.columnBANDERA = New Global.System.Data.DataColumn("BANDERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANDERA)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnCALADO = New Global.System.Data.DataColumn("CALADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALADO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnESLORA = New Global.System.Data.DataColumn("ESLORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESLORA)
            Me.columnFECHAATRAQUE = New Global.System.Data.DataColumn("FECHAATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHAATRAQUE)
            Me.columnFECHAFONDEO = New Global.System.Data.DataColumn("FECHAFONDEO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHAFONDEO)
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnORIGENDESTINO = New Global.System.Data.DataColumn("ORIGENDESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGENDESTINO)
            Me.columnTONELADAS = New Global.System.Data.DataColumn("TONELADAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONELADAS)
            Me.columnVIAJE = New Global.System.Data.DataColumn("VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIAJE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFACTURARow() As FACTURARow
            Return CType(Me.NewRow,FACTURARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FACTURARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FACTURARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FACTURARowChangedEvent) Is Nothing) Then
                RaiseEvent FACTURARowChanged(Me, New FACTURARowChangeEvent(CType(e.Row,FACTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FACTURARowChangingEvent) Is Nothing) Then
                RaiseEvent FACTURARowChanging(Me, New FACTURARowChangeEvent(CType(e.Row,FACTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FACTURARowDeletedEvent) Is Nothing) Then
                RaiseEvent FACTURARowDeleted(Me, New FACTURARowChangeEvent(CType(e.Row,FACTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FACTURARowDeletingEvent) Is Nothing) Then
                RaiseEvent FACTURARowDeleting(Me, New FACTURARowChangeEvent(CType(e.Row,FACTURARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFACTURARow(ByVal row As FACTURARow)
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
            attribute2.FixedValue = "FACTURADataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PROFORMADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAATRAQUE As Global.System.Data.DataColumn
        
        Private columnADESC As Global.System.Data.DataColumn
        
        Private columnADESC2 As Global.System.Data.DataColumn
        
        Private columnAINTATRAQUE As Global.System.Data.DataColumn
        
        Private columnAINTMALTIEMPO As Global.System.Data.DataColumn
        
        Private columnASUBTOTAL As Global.System.Data.DataColumn
        
        Private columnATARIFAMALTIEMPO As Global.System.Data.DataColumn
        
        Private columnATOTAL As Global.System.Data.DataColumn
        
        Private columnFATRAQUE As Global.System.Data.DataColumn
        
        Private columnFFINOP As Global.System.Data.DataColumn
        
        Private columnFSALIDA As Global.System.Data.DataColumn
        
        Private columnHATRAQUE As Global.System.Data.DataColumn
        
        Private columnHFINOP As Global.System.Data.DataColumn
        
        Private columnHSALIDA As Global.System.Data.DataColumn
        
        Private columnIDNAVIERA As Global.System.Data.DataColumn
        
        Private columnPDESC1 As Global.System.Data.DataColumn
        
        Private columnPDESC2 As Global.System.Data.DataColumn
        
        Private columnPDESCDIARIO As Global.System.Data.DataColumn
        
        Private columnPDIARIO As Global.System.Data.DataColumn
        
        Private columnPFIJO As Global.System.Data.DataColumn
        
        Private columnPIVA As Global.System.Data.DataColumn
        
        Private columnPINTERES As Global.System.Data.DataColumn
        
        Private columnPSUBTOTAL As Global.System.Data.DataColumn
        
        Private columnPVARIABLE As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnENMIENDA As Global.System.Data.DataColumn
        
        Private columnESLORA As Global.System.Data.DataColumn
        
        Private columnFACTURAR_A As Global.System.Data.DataColumn
        
        Private columnMALTIEMPO As Global.System.Data.DataColumn
        
        Private columnMUELLE As Global.System.Data.DataColumn
        
        Private columnPTDA_BUQ_MUELLE As Global.System.Data.DataColumn
        
        Private columnSALDO As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnTIPOMUELLE As Global.System.Data.DataColumn
        
        Private columnTRB As Global.System.Data.DataColumn
        
        Private columnVIAJE As Global.System.Data.DataColumn
        
        Private columnPTOTAL As Global.System.Data.DataColumn
        
        Private columnAIVA As Global.System.Data.DataColumn
        
        Private columnESTADIATOT As Global.System.Data.DataColumn
        
        Private columnESTADIA As Global.System.Data.DataColumn
        
        Private columnESTADIAMALTIEMPO As Global.System.Data.DataColumn
        
        Private columnEDOPUERTO As Global.System.Data.DataColumn
        
        Private columnEDOATRAQUE As Global.System.Data.DataColumn
        
        Private columnTELEFONO As Global.System.Data.DataColumn
        
        Private columnMAIL As Global.System.Data.DataColumn
        
        Private columnP_IMPORTE As Global.System.Data.DataColumn
        
        Private columnT_IMPORTE As Global.System.Data.DataColumn
        
        Private columnT_SERVICIO As Global.System.Data.DataColumn
        
        Private columnC_REFERENCIA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PROFORMA"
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
        
    End Class
    
End Class
