Option Strict Off
Option Explicit On

Partial Public Class DS_doctoPlaneacion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlaneacionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGO = Me.Columns("CODIGO")
            Me.columnFECHA_CREACION = Me.Columns("FECHA_CREACION")
            Me.columnEMISOR = Me.Columns("EMISOR")
            Me.columnFATRAQUEPOSIBLE = Me.Columns("FATRAQUEPOSIBLE")
            Me.columnFFINOPERACION = Me.Columns("FFINOPERACION")
            Me.columnGANCHOSTOTALES = Me.Columns("GANCHOSTOTALES")
            Me.columnNIDNAVIERA = Me.Columns("NIDNAVIERA")
            Me.columnNIDVIAJES = Me.Columns("NIDVIAJES")
            Me.columnOBSERVACIONES = Me.Columns("OBSERVACIONES")
            Me.columnPCT_CAMIONES = Me.Columns("PCT_CAMIONES")
            Me.columnPCT_FFCC = Me.Columns("PCT_FFCC")
            Me.columnTONELADASTOTALES = Me.Columns("TONELADASTOTALES")
            Me.columnFINICIOOPERACION = Me.Columns("FINICIOOPERACION")
            Me.columnPCT_ALMACEN = Me.Columns("PCT_ALMACEN")
            Me.columnIMPO_OBSERVACIONES = Me.Columns("IMPO_OBSERVACIONES")
            Me.columnIMPO_FINICIOOPERACION = Me.Columns("IMPO_FINICIOOPERACION")
            Me.columnIMPO_FFINOPERACION = Me.Columns("IMPO_FFINOPERACION")
            Me.columnIMPO_PCT_CAMIONES = Me.Columns("IMPO_PCT_CAMIONES")
            Me.columnIMPO_PCT_FFCC = Me.Columns("IMPO_PCT_FFCC")
            Me.columnIMPO_PCT_ALMACEN = Me.Columns("IMPO_PCT_ALMACEN")
            Me.columnIMPO_CANTIDAD_CAMIONES = Me.Columns("IMPO_CANTIDAD_CAMIONES")
            Me.columnIMPO_CANTIDAD_FFCC = Me.Columns("IMPO_CANTIDAD_FFCC")
            Me.columnIMPO_GANCHOSTOTALES = Me.Columns("IMPO_GANCHOSTOTALES")
            Me.columnIMPO_TONELADASTOTALES = Me.Columns("IMPO_TONELADASTOTALES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODIGO)
            Me.columnFECHA_CREACION = New Global.System.Data.DataColumn("FECHA_CREACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFECHA_CREACION)
            Me.columnEMISOR = New Global.System.Data.DataColumn("EMISOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEMISOR)
            Me.columnFATRAQUEPOSIBLE = New Global.System.Data.DataColumn("FATRAQUEPOSIBLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFATRAQUEPOSIBLE)
            Me.columnFFINOPERACION = New Global.System.Data.DataColumn("FFINOPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFFINOPERACION)
            Me.columnGANCHOSTOTALES = New Global.System.Data.DataColumn("GANCHOSTOTALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGANCHOSTOTALES)
            Me.columnNIDNAVIERA = New Global.System.Data.DataColumn("NIDNAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNIDNAVIERA)
            Me.columnNIDVIAJES = New Global.System.Data.DataColumn("NIDVIAJES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNIDVIAJES)
            Me.columnOBSERVACIONES = New Global.System.Data.DataColumn("OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOBSERVACIONES)
            Me.columnPCT_CAMIONES = New Global.System.Data.DataColumn("PCT_CAMIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPCT_CAMIONES)
            Me.columnPCT_FFCC = New Global.System.Data.DataColumn("PCT_FFCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPCT_FFCC)
            Me.columnTONELADASTOTALES = New Global.System.Data.DataColumn("TONELADASTOTALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTONELADASTOTALES)
            Me.columnFINICIOOPERACION = New Global.System.Data.DataColumn("FINICIOOPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFINICIOOPERACION)
            Me.columnPCT_ALMACEN = New Global.System.Data.DataColumn("PCT_ALMACEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPCT_ALMACEN)
            Me.columnIMPO_OBSERVACIONES = New Global.System.Data.DataColumn("IMPO_OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_OBSERVACIONES)
            Me.columnIMPO_FINICIOOPERACION = New Global.System.Data.DataColumn("IMPO_FINICIOOPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_FINICIOOPERACION)
            Me.columnIMPO_FFINOPERACION = New Global.System.Data.DataColumn("IMPO_FFINOPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_FFINOPERACION)
            Me.columnIMPO_PCT_CAMIONES = New Global.System.Data.DataColumn("IMPO_PCT_CAMIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_PCT_CAMIONES)
            Me.columnIMPO_PCT_FFCC = New Global.System.Data.DataColumn("IMPO_PCT_FFCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_PCT_FFCC)
            Me.columnIMPO_PCT_ALMACEN = New Global.System.Data.DataColumn("IMPO_PCT_ALMACEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_PCT_ALMACEN)
            Me.columnIMPO_CANTIDAD_CAMIONES = New Global.System.Data.DataColumn("IMPO_CANTIDAD_CAMIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_CANTIDAD_CAMIONES)
            Me.columnIMPO_CANTIDAD_FFCC = New Global.System.Data.DataColumn("IMPO_CANTIDAD_FFCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_CANTIDAD_FFCC)
            Me.columnIMPO_GANCHOSTOTALES = New Global.System.Data.DataColumn("IMPO_GANCHOSTOTALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_GANCHOSTOTALES)
            Me.columnIMPO_TONELADASTOTALES = New Global.System.Data.DataColumn("IMPO_TONELADASTOTALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIMPO_TONELADASTOTALES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODIGO}, false))
            Me.columnCODIGO.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPlaneacionRow() As PlaneacionRow
            Return CType(Me.NewRow,PlaneacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlaneacionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlaneacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PlaneacionRowChangedEvent) Is Nothing) Then
                RaiseEvent PlaneacionRowChanged(Me, New PlaneacionRowChangeEvent(CType(e.Row,PlaneacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PlaneacionRowChangingEvent) Is Nothing) Then
                RaiseEvent PlaneacionRowChanging(Me, New PlaneacionRowChangeEvent(CType(e.Row,PlaneacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PlaneacionRowDeletedEvent) Is Nothing) Then
                RaiseEvent PlaneacionRowDeleted(Me, New PlaneacionRowChangeEvent(CType(e.Row,PlaneacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PlaneacionRowDeletingEvent) Is Nothing) Then
                RaiseEvent PlaneacionRowDeleting(Me, New PlaneacionRowChangeEvent(CType(e.Row,PlaneacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePlaneacionRow(ByVal row As PlaneacionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_doctoPlaneacion = New DS_doctoPlaneacion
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
            attribute2.FixedValue = "PlaneacionDataTable"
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
    Partial Public Class EQUIPOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnNIDEQUIPOS As Global.System.Data.DataColumn
        
        Private columnOBSERVACIONES As Global.System.Data.DataColumn
        
        Private columnTIPO_MANIOBRA As Global.System.Data.DataColumn
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_EQUIPO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EQUIPOS"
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
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDEQUIPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDEQUIPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSERVACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPO_MANIOBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_MANIOBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_EQUIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_EQUIPO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EQUIPOSRow
            Get
                Return CType(Me.Rows(index),EQUIPOSRow)
            End Get
        End Property
        
        Public Event EQUIPOSRowChanging As EQUIPOSRowChangeEventHandler
        
        Public Event EQUIPOSRowChanged As EQUIPOSRowChangeEventHandler
        
        Public Event EQUIPOSRowDeleting As EQUIPOSRowChangeEventHandler
        
        Public Event EQUIPOSRowDeleted As EQUIPOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEQUIPOSRow(ByVal row As EQUIPOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEQUIPOSRow(ByVal CANTIDAD As String, ByVal NIDEQUIPOS As String, ByVal OBSERVACIONES As String, ByVal TIPO_MANIOBRA As String, ByVal parentPlaneacionRowByPlaneacion_EQUIPOS As PlaneacionRow, ByVal NOMBRE_EQUIPO As String) As EQUIPOSRow
            Dim rowEQUIPOSRow As EQUIPOSRow = CType(Me.NewRow,EQUIPOSRow)
            Dim columnValuesArray() As Object = New Object() {CANTIDAD, NIDEQUIPOS, OBSERVACIONES, TIPO_MANIOBRA, Nothing, NOMBRE_EQUIPO}
            If (Not (parentPlaneacionRowByPlaneacion_EQUIPOS) Is Nothing) Then
                columnValuesArray(4) = parentPlaneacionRowByPlaneacion_EQUIPOS(0)
            End If
            rowEQUIPOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEQUIPOSRow)
            Return rowEQUIPOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EQUIPOSDataTable = CType(MyBase.Clone,EQUIPOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EQUIPOSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCANTIDAD = Me.Columns("CANTIDAD")
            Me.columnNIDEQUIPOS = Me.Columns("NIDEQUIPOS")
            Me.columnOBSERVACIONES = Me.Columns("OBSERVACIONES")
            Me.columnTIPO_MANIOBRA = Me.Columns("TIPO_MANIOBRA")
            Me.columnCODIGO = Me.Columns("CODIGO")
            Me.columnNOMBRE_EQUIPO = Me.Columns("NOMBRE_EQUIPO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCANTIDAD)
            Me.columnNIDEQUIPOS = New Global.System.Data.DataColumn("NIDEQUIPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNIDEQUIPOS)
            Me.columnOBSERVACIONES = New Global.System.Data.DataColumn("OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOBSERVACIONES)
            Me.columnTIPO_MANIOBRA = New Global.System.Data.DataColumn("TIPO_MANIOBRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTIPO_MANIOBRA)
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCODIGO)
            Me.columnNOMBRE_EQUIPO = New Global.System.Data.DataColumn("NOMBRE_EQUIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNOMBRE_EQUIPO)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEQUIPOSRow() As EQUIPOSRow
            Return CType(Me.NewRow,EQUIPOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EQUIPOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EQUIPOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EQUIPOSRowChangedEvent) Is Nothing) Then
                RaiseEvent EQUIPOSRowChanged(Me, New EQUIPOSRowChangeEvent(CType(e.Row,EQUIPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EQUIPOSRowChangingEvent) Is Nothing) Then
                RaiseEvent EQUIPOSRowChanging(Me, New EQUIPOSRowChangeEvent(CType(e.Row,EQUIPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EQUIPOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent EQUIPOSRowDeleted(Me, New EQUIPOSRowChangeEvent(CType(e.Row,EQUIPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EQUIPOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent EQUIPOSRowDeleting(Me, New EQUIPOSRowChangeEvent(CType(e.Row,EQUIPOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEQUIPOSRow(ByVal row As EQUIPOSRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
