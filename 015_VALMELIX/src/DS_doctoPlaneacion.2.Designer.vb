'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DS_doctoPlaneacion
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_doctoPlaneacion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_doctoPlaneacion.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlaneacion = New PlaneacionDataTable()
        MyBase.Tables.Add(Me.tablePlaneacion)
        Me.tableEQUIPOS = New EQUIPOSDataTable()
        MyBase.Tables.Add(Me.tableEQUIPOS)
        Me.tableVEHICULOS = New VEHICULOSDataTable()
        MyBase.Tables.Add(Me.tableVEHICULOS)
        Me.tableCONTENEDORES = New CONTENEDORESDataTable()
        MyBase.Tables.Add(Me.tableCONTENEDORES)
        Me.tableCARGASU = New CARGASUDataTable()
        MyBase.Tables.Add(Me.tableCARGASU)
        Me.tableMANIOBRISTAS = New MANIOBRISTASDataTable()
        MyBase.Tables.Add(Me.tableMANIOBRISTAS)
        Me.tableAGADUANAL = New AGADUANALDataTable()
        MyBase.Tables.Add(Me.tableAGADUANAL)
        Me.tableNAVIERA = New NAVIERADataTable()
        MyBase.Tables.Add(Me.tableNAVIERA)
        Me.tableCARGASUELTAIMOS = New CARGASUELTAIMOSDataTable()
        MyBase.Tables.Add(Me.tableCARGASUELTAIMOS)
        Me.tableCONTENEDORESIMOS = New CONTENEDORESIMOSDataTable()
        MyBase.Tables.Add(Me.tableCONTENEDORESIMOS)
        Me.tableRECINTOS = New RECINTOSDataTable()
        MyBase.Tables.Add(Me.tableRECINTOS)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("Planeacion_EQUIPOS", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableEQUIPOS.CODIGOColumn})
        Me.tableEQUIPOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Planeacion_VEHICULOS", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableVEHICULOS.CODIGOColumn})
        Me.tableVEHICULOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Planeacion_CONTENEDORES", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORES.CODIGOColumn})
        Me.tableCONTENEDORES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Planeacion_CARGASU", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableCARGASU.CODIGOColumn})
        Me.tableCARGASU.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Planeacion_MANIOBRISTAS", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableMANIOBRISTAS.CODIGOColumn})
        Me.tableMANIOBRISTAS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Planeacion_AGADUANAL", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAGADUANAL.CODIGOColumn})
        Me.tableAGADUANAL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Planeacion_NAVIERA", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableNAVIERA.CODIGOColumn})
        Me.tableNAVIERA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationPlaneacion_EQUIPOS = New Global.System.Data.DataRelation("Planeacion_EQUIPOS", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableEQUIPOS.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationPlaneacion_EQUIPOS)
        Me.relationPlaneacion_VEHICULOS = New Global.System.Data.DataRelation("Planeacion_VEHICULOS", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableVEHICULOS.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationPlaneacion_VEHICULOS)
        Me.relationFK_Planeacion_CONTENEDORES = New Global.System.Data.DataRelation("FK_Planeacion_CONTENEDORES", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORES.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_Planeacion_CONTENEDORES)
        Me.relationFK_Planeacion_CARGASU = New Global.System.Data.DataRelation("FK_Planeacion_CARGASU", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableCARGASU.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_Planeacion_CARGASU)
        Me.relationFK_Planeacion_MANIOBRISTAS = New Global.System.Data.DataRelation("FK_Planeacion_MANIOBRISTAS", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableMANIOBRISTAS.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_Planeacion_MANIOBRISTAS)
        Me.relationFK_Planeacion_AGADUANAL = New Global.System.Data.DataRelation("FK_Planeacion_AGADUANAL", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableAGADUANAL.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationFK_Planeacion_AGADUANAL)
        Me.relationPlaneacion_NAVIERA = New Global.System.Data.DataRelation("Planeacion_NAVIERA", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableNAVIERA.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationPlaneacion_NAVIERA)
        Me.relationCARGASU_CARGASUELTAIMOS = New Global.System.Data.DataRelation("CARGASU_CARGASUELTAIMOS", New Global.System.Data.DataColumn() {Me.tableCARGASU.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableCARGASUELTAIMOS.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationCARGASU_CARGASUELTAIMOS)
        Me.relationCONTENEDORES_CONTENEDORESIMOS = New Global.System.Data.DataRelation("CONTENEDORES_CONTENEDORESIMOS", New Global.System.Data.DataColumn() {Me.tableCONTENEDORES.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableCONTENEDORESIMOS.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationCONTENEDORES_CONTENEDORESIMOS)
        Me.relationPlaneacion_RECINTOS = New Global.System.Data.DataRelation("Planeacion_RECINTOS", New Global.System.Data.DataColumn() {Me.tablePlaneacion.CODIGOColumn}, New Global.System.Data.DataColumn() {Me.tableRECINTOS.CODIGOColumn}, false)
        Me.Relations.Add(Me.relationPlaneacion_RECINTOS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePlaneacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEQUIPOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVEHICULOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONTENEDORES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCARGASU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMANIOBRISTAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAGADUANAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNAVIERA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCARGASUELTAIMOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONTENEDORESIMOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRECINTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_doctoPlaneacion = New DS_doctoPlaneacion()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PlaneacionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnFECHA_CREACION As Global.System.Data.DataColumn
        
        Private columnEMISOR As Global.System.Data.DataColumn
        
        Private columnFATRAQUEPOSIBLE As Global.System.Data.DataColumn
        
        Private columnFFINOPERACION As Global.System.Data.DataColumn
        
        Private columnGANCHOSTOTALES As Global.System.Data.DataColumn
        
        Private columnNIDNAVIERA As Global.System.Data.DataColumn
        
        Private columnNIDVIAJES As Global.System.Data.DataColumn
        
        Private columnOBSERVACIONES As Global.System.Data.DataColumn
        
        Private columnPCT_CAMIONES As Global.System.Data.DataColumn
        
        Private columnPCT_FFCC As Global.System.Data.DataColumn
        
        Private columnTONELADASTOTALES As Global.System.Data.DataColumn
        
        Private columnFINICIOOPERACION As Global.System.Data.DataColumn
        
        Private columnPCT_ALMACEN As Global.System.Data.DataColumn
        
        Private columnIMPO_OBSERVACIONES As Global.System.Data.DataColumn
        
        Private columnIMPO_FINICIOOPERACION As Global.System.Data.DataColumn
        
        Private columnIMPO_FFINOPERACION As Global.System.Data.DataColumn
        
        Private columnIMPO_PCT_CAMIONES As Global.System.Data.DataColumn
        
        Private columnIMPO_PCT_FFCC As Global.System.Data.DataColumn
        
        Private columnIMPO_PCT_ALMACEN As Global.System.Data.DataColumn
        
        Private columnIMPO_CANTIDAD_CAMIONES As Global.System.Data.DataColumn
        
        Private columnIMPO_CANTIDAD_FFCC As Global.System.Data.DataColumn
        
        Private columnIMPO_GANCHOSTOTALES As Global.System.Data.DataColumn
        
        Private columnIMPO_TONELADASTOTALES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Planeacion"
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
        Public ReadOnly Property FECHA_CREACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_CREACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMISORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMISOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATRAQUEPOSIBLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATRAQUEPOSIBLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FFINOPERACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFINOPERACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GANCHOSTOTALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGANCHOSTOTALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDNAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDNAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIDVIAJESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDVIAJES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSERVACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCT_CAMIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCT_CAMIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCT_FFCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCT_FFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASTOTALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADASTOTALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINICIOOPERACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINICIOOPERACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCT_ALMACENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCT_ALMACEN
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_PCT_CAMIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_PCT_CAMIONES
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
        Public ReadOnly Property IMPO_CANTIDAD_CAMIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_CANTIDAD_CAMIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_CANTIDAD_FFCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_CANTIDAD_FFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_GANCHOSTOTALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_GANCHOSTOTALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_TONELADASTOTALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_TONELADASTOTALES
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlaneacionRow
            Get
                Return CType(Me.Rows(index),PlaneacionRow)
            End Get
        End Property
        
        Public Event PlaneacionRowChanging As PlaneacionRowChangeEventHandler
        
        Public Event PlaneacionRowChanged As PlaneacionRowChangeEventHandler
        
        Public Event PlaneacionRowDeleting As PlaneacionRowChangeEventHandler
        
        Public Event PlaneacionRowDeleted As PlaneacionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPlaneacionRow(ByVal row As PlaneacionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPlaneacionRow( _
                    ByVal CODIGO As String,  _
                    ByVal FECHA_CREACION As String,  _
                    ByVal EMISOR As String,  _
                    ByVal FATRAQUEPOSIBLE As String,  _
                    ByVal FFINOPERACION As String,  _
                    ByVal GANCHOSTOTALES As String,  _
                    ByVal NIDNAVIERA As String,  _
                    ByVal NIDVIAJES As String,  _
                    ByVal OBSERVACIONES As String,  _
                    ByVal PCT_CAMIONES As String,  _
                    ByVal PCT_FFCC As String,  _
                    ByVal TONELADASTOTALES As String,  _
                    ByVal FINICIOOPERACION As String,  _
                    ByVal PCT_ALMACEN As String,  _
                    ByVal IMPO_OBSERVACIONES As String,  _
                    ByVal IMPO_FINICIOOPERACION As String,  _
                    ByVal IMPO_FFINOPERACION As String,  _
                    ByVal IMPO_PCT_CAMIONES As String,  _
                    ByVal IMPO_PCT_FFCC As String,  _
                    ByVal IMPO_PCT_ALMACEN As String,  _
                    ByVal IMPO_CANTIDAD_CAMIONES As String,  _
                    ByVal IMPO_CANTIDAD_FFCC As String,  _
                    ByVal IMPO_GANCHOSTOTALES As String,  _
                    ByVal IMPO_TONELADASTOTALES As String) As PlaneacionRow
            Dim rowPlaneacionRow As PlaneacionRow = CType(Me.NewRow,PlaneacionRow)
            Dim columnValuesArray() As Object = New Object() {CODIGO, FECHA_CREACION, EMISOR, FATRAQUEPOSIBLE, FFINOPERACION, GANCHOSTOTALES, NIDNAVIERA, NIDVIAJES, OBSERVACIONES, PCT_CAMIONES, PCT_FFCC, TONELADASTOTALES, FINICIOOPERACION, PCT_ALMACEN, IMPO_OBSERVACIONES, IMPO_FINICIOOPERACION, IMPO_FFINOPERACION, IMPO_PCT_CAMIONES, IMPO_PCT_FFCC, IMPO_PCT_ALMACEN, IMPO_CANTIDAD_CAMIONES, IMPO_CANTIDAD_FFCC, IMPO_GANCHOSTOTALES, IMPO_TONELADASTOTALES}
            rowPlaneacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlaneacionRow)
            Return rowPlaneacionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlaneacionDataTable = CType(MyBase.Clone,PlaneacionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlaneacionDataTable()
        End Function
        
    End Class
    
End Class
