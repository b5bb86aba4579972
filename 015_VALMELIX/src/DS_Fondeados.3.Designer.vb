Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROGRAMADOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORIGENDESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGENDESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PERMISIONARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERMISIONARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property H_ETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_ETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TURNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURNOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FFONDEOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFONDEO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROGRAMADOSRow
            Get
                Return CType(Me.Rows(index),PROGRAMADOSRow)
            End Get
        End Property
        
        Public Event PROGRAMADOSRowChanging As PROGRAMADOSRowChangeEventHandler
        
        Public Event PROGRAMADOSRowChanged As PROGRAMADOSRowChangeEventHandler
        
        Public Event PROGRAMADOSRowDeleting As PROGRAMADOSRowChangeEventHandler
        
        Public Event PROGRAMADOSRowDeleted As PROGRAMADOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPROGRAMADOSRow(ByVal row As PROGRAMADOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPROGRAMADOSRow( _
                    ByVal BUQUE As String,  _
                    ByVal CALADO As String,  _
                    ByVal DC As String,  _
                    ByVal DESCRIPCION As String,  _
                    ByVal ESLORA As String,  _
                    ByVal ETA As String,  _
                    ByVal HORA As String,  _
                    ByVal ID As String,  _
                    ByVal MUELLE As String,  _
                    ByVal NAVIERA As String,  _
                    ByVal ORIGENDESTINO As String,  _
                    ByVal PAIS As String,  _
                    ByVal PERMISIONARIO As String,  _
                    ByVal TONELADAS As String,  _
                    ByVal ETF As String,  _
                    ByVal H_ETF As String,  _
                    ByVal MANGA As String,  _
                    ByVal TURNOS As String,  _
                    ByVal FFONDEO As String) As PROGRAMADOSRow
            Dim rowPROGRAMADOSRow As PROGRAMADOSRow = CType(Me.NewRow,PROGRAMADOSRow)
            Dim columnValuesArray() As Object = New Object() {BUQUE, CALADO, DC, DESCRIPCION, ESLORA, ETA, HORA, ID, MUELLE, NAVIERA, ORIGENDESTINO, PAIS, PERMISIONARIO, TONELADAS, ETF, H_ETF, MANGA, TURNOS, FFONDEO}
            rowPROGRAMADOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROGRAMADOSRow)
            Return rowPROGRAMADOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROGRAMADOSDataTable = CType(MyBase.Clone,PROGRAMADOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROGRAMADOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnCALADO = MyBase.Columns("CALADO")
            Me.columnDC = MyBase.Columns("DC")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnESLORA = MyBase.Columns("ESLORA")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnHORA = MyBase.Columns("HORA")
            Me.columnID = MyBase.Columns("ID")
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
            Me.columnORIGENDESTINO = MyBase.Columns("ORIGENDESTINO")
            Me.columnPAIS = MyBase.Columns("PAIS")
            Me.columnPERMISIONARIO = MyBase.Columns("PERMISIONARIO")
            Me.columnTONELADAS = MyBase.Columns("TONELADAS")
            Me.columnETF = MyBase.Columns("ETF")
            Me.columnH_ETF = MyBase.Columns("H_ETF")
            Me.columnMANGA = MyBase.Columns("MANGA")
            Me.columnTURNOS = MyBase.Columns("TURNOS")
            Me.columnFFONDEO = MyBase.Columns("FFONDEO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnCALADO = New Global.System.Data.DataColumn("CALADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALADO)
            Me.columnDC = New Global.System.Data.DataColumn("DC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDC)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnESLORA = New Global.System.Data.DataColumn("ESLORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESLORA)
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnHORA = New Global.System.Data.DataColumn("HORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORA)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
            Me.columnORIGENDESTINO = New Global.System.Data.DataColumn("ORIGENDESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGENDESTINO)
            Me.columnPAIS = New Global.System.Data.DataColumn("PAIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIS)
            Me.columnPERMISIONARIO = New Global.System.Data.DataColumn("PERMISIONARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERMISIONARIO)
            Me.columnTONELADAS = New Global.System.Data.DataColumn("TONELADAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONELADAS)
            Me.columnETF = New Global.System.Data.DataColumn("ETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETF)
            Me.columnH_ETF = New Global.System.Data.DataColumn("H_ETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_ETF)
            Me.columnMANGA = New Global.System.Data.DataColumn("MANGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANGA)
            Me.columnTURNOS = New Global.System.Data.DataColumn("TURNOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURNOS)
            Me.columnFFONDEO = New Global.System.Data.DataColumn("FFONDEO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFONDEO)
            Me.columnDESCRIPCION.Caption = "DESC_CARGA"
            Me.columnHORA.Caption = "F_ETA"
            Me.columnID.Caption = "F_FONDEO"
            Me.columnMUELLE.Caption = "H_ETA"
            Me.columnNAVIERA.Caption = "H_FONDEO"
            Me.columnORIGENDESTINO.Caption = "MANIOBRISTA"
            Me.columnPERMISIONARIO.Caption = "T_MANIF"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPROGRAMADOSRow() As PROGRAMADOSRow
            Return CType(Me.NewRow,PROGRAMADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROGRAMADOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROGRAMADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROGRAMADOSRowChangedEvent) Is Nothing) Then
                RaiseEvent PROGRAMADOSRowChanged(Me, New PROGRAMADOSRowChangeEvent(CType(e.Row,PROGRAMADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROGRAMADOSRowChangingEvent) Is Nothing) Then
                RaiseEvent PROGRAMADOSRowChanging(Me, New PROGRAMADOSRowChangeEvent(CType(e.Row,PROGRAMADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PROGRAMADOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent PROGRAMADOSRowDeleted(Me, New PROGRAMADOSRowChangeEvent(CType(e.Row,PROGRAMADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PROGRAMADOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent PROGRAMADOSRowDeleting(Me, New PROGRAMADOSRowChangeEvent(CType(e.Row,PROGRAMADOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePROGRAMADOSRow(ByVal row As PROGRAMADOSRow)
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
            attribute2.FixedValue = "PROGRAMADOSDataTable"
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
    Partial Public Class DISPONIBLESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnF_ATRAQUE As Global.System.Data.DataColumn
        
        Private columnMUELLE As Global.System.Data.DataColumn
        
        Private columnVID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DISPONIBLES"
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
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_ATRAQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_ATRAQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DISPONIBLESRow
            Get
                Return CType(Me.Rows(index),DISPONIBLESRow)
            End Get
        End Property
        
        Public Event DISPONIBLESRowChanging As DISPONIBLESRowChangeEventHandler
        
        Public Event DISPONIBLESRowChanged As DISPONIBLESRowChangeEventHandler
        
        Public Event DISPONIBLESRowDeleting As DISPONIBLESRowChangeEventHandler
        
        Public Event DISPONIBLESRowDeleted As DISPONIBLESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDISPONIBLESRow(ByVal row As DISPONIBLESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDISPONIBLESRow(ByVal BUQUE As String, ByVal F_ATRAQUE As String, ByVal MUELLE As String, ByVal VID As String) As DISPONIBLESRow
            Dim rowDISPONIBLESRow As DISPONIBLESRow = CType(Me.NewRow,DISPONIBLESRow)
            Dim columnValuesArray() As Object = New Object() {BUQUE, F_ATRAQUE, MUELLE, VID}
            rowDISPONIBLESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDISPONIBLESRow)
            Return rowDISPONIBLESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DISPONIBLESDataTable = CType(MyBase.Clone,DISPONIBLESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DISPONIBLESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnF_ATRAQUE = MyBase.Columns("F_ATRAQUE")
            Me.columnMUELLE = MyBase.Columns("MUELLE")
            Me.columnVID = MyBase.Columns("VID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnF_ATRAQUE = New Global.System.Data.DataColumn("F_ATRAQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_ATRAQUE)
            Me.columnMUELLE = New Global.System.Data.DataColumn("MUELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE)
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDISPONIBLESRow() As DISPONIBLESRow
            Return CType(Me.NewRow,DISPONIBLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DISPONIBLESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DISPONIBLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DISPONIBLESRowChangedEvent) Is Nothing) Then
                RaiseEvent DISPONIBLESRowChanged(Me, New DISPONIBLESRowChangeEvent(CType(e.Row,DISPONIBLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DISPONIBLESRowChangingEvent) Is Nothing) Then
                RaiseEvent DISPONIBLESRowChanging(Me, New DISPONIBLESRowChangeEvent(CType(e.Row,DISPONIBLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DISPONIBLESRowDeletedEvent) Is Nothing) Then
                RaiseEvent DISPONIBLESRowDeleted(Me, New DISPONIBLESRowChangeEvent(CType(e.Row,DISPONIBLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DISPONIBLESRowDeletingEvent) Is Nothing) Then
                RaiseEvent DISPONIBLESRowDeleting(Me, New DISPONIBLESRowChangeEvent(CType(e.Row,DISPONIBLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDISPONIBLESRow(ByVal row As DISPONIBLESRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
