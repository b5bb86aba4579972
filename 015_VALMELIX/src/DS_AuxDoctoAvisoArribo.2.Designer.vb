Partial Public Class DS_AuxDoctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNAVIERAS_SELECT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVISOARRIBO_NAV_IMPRESION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeARCHIVOS_SELECT() As Boolean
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
        Dim ds As DS_AuxDoctoAvisoArribo = New DS_AuxDoctoAvisoArribo()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AVISOARRIBO_IMPRESIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODIGO As Global.System.Data.DataColumn
        
        Private columnFECHA_CREACION As Global.System.Data.DataColumn
        
        Private columnEMISOR As Global.System.Data.DataColumn
        
        Private columnVIAJE As Global.System.Data.DataColumn
        
        Private columnIDBUQUE As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnBANDERA As Global.System.Data.DataColumn
        
        Private columnTRB As Global.System.Data.DataColumn
        
        Private columnTRN As Global.System.Data.DataColumn
        
        Private columnESLORA As Global.System.Data.DataColumn
        
        Private columnCALADO As Global.System.Data.DataColumn
        
        Private columnLETRADELLAMADA As Global.System.Data.DataColumn
        
        Private columnMANGA As Global.System.Data.DataColumn
        
        Private columnF_ETA As Global.System.Data.DataColumn
        
        Private columnF_ETF As Global.System.Data.DataColumn
        
        Private columnPAISORIGEN As Global.System.Data.DataColumn
        
        Private columnPAISDESTINO As Global.System.Data.DataColumn
        
        Private columnPUERTOORIGEN As Global.System.Data.DataColumn
        
        Private columnPUERTODESTINO As Global.System.Data.DataColumn
        
        Private columnCTEAFACTURAR As Global.System.Data.DataColumn
        
        Private columnTIPOCARGAIMPO As Global.System.Data.DataColumn
        
        Private columnTIPOCARGAEXPO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGAIMPO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGAEXPO As Global.System.Data.DataColumn
        
        Private columnTONESTIMADAIMPO As Global.System.Data.DataColumn
        
        Private columnTONESTIMADAEXPO As Global.System.Data.DataColumn
        
        Private columnDESGPREVIMPO As Global.System.Data.DataColumn
        
        Private columnCARGPREVEXPO As Global.System.Data.DataColumn
        
        Private columnMMSI As Global.System.Data.DataColumn
        
        Private columnREMOLCADOR As Global.System.Data.DataColumn
        
        Private columnPILOTOS As Global.System.Data.DataColumn
        
        Private columnTIPOCARGACABENT As Global.System.Data.DataColumn
        
        Private columnTIPOCARGACABSAL As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGACABENT As Global.System.Data.DataColumn
        
        Private columnDESCRIPCARGACABSAL As Global.System.Data.DataColumn
        
        Private columnTONESTIMADACABENT As Global.System.Data.DataColumn
        
        Private columnTONESTIMADACABSAL As Global.System.Data.DataColumn
        
        Private columnDESGPREVCABENT As Global.System.Data.DataColumn
        
        Private columnCARGPREVCABSAL As Global.System.Data.DataColumn
        
        Private columnOBSERVACIONES As Global.System.Data.DataColumn
        
        Private columnFIRMA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AVISOARRIBO_IMPRESION"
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
        Public ReadOnly Property VIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDBUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANDERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANDERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESLORAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESLORA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CALADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LETRADELLAMADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLETRADELLAMADA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_ETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_ETFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_ETF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAISORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAISORIGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAISDESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAISDESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTOORIGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTODESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTODESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTEAFACTURARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTEAFACTURAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOCARGAIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGAIMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOCARGAEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGAEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCARGAIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGAIMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCARGAEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGAEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONESTIMADAIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADAIMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONESTIMADAEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADAEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESGPREVIMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESGPREVIMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CARGPREVEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARGPREVEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MMSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REMOLCADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREMOLCADOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PILOTOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPILOTOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOCARGACABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGACABENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOCARGACABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOCARGACABSAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCARGACABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGACABENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCARGACABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCARGACABSAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONESTIMADACABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADACABENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONESTIMADACABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONESTIMADACABSAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESGPREVCABENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESGPREVCABENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CARGPREVCABSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARGPREVCABSAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSERVACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AVISOARRIBO_IMPRESIONRow
            Get
                Return CType(Me.Rows(index),AVISOARRIBO_IMPRESIONRow)
            End Get
        End Property
        
        Public Event AVISOARRIBO_IMPRESIONRowChanging As AVISOARRIBO_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_IMPRESIONRowChanged As AVISOARRIBO_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_IMPRESIONRowDeleting As AVISOARRIBO_IMPRESIONRowChangeEventHandler
        
        Public Event AVISOARRIBO_IMPRESIONRowDeleted As AVISOARRIBO_IMPRESIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAVISOARRIBO_IMPRESIONRow(ByVal row As AVISOARRIBO_IMPRESIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAVISOARRIBO_IMPRESIONRow( _
                    ByVal CODIGO As String,  _
                    ByVal FECHA_CREACION As String,  _
                    ByVal EMISOR As String,  _
                    ByVal VIAJE As String,  _
                    ByVal IDBUQUE As String,  _
                    ByVal BUQUE As String,  _
                    ByVal BANDERA As String,  _
                    ByVal TRB As String,  _
                    ByVal TRN As String,  _
                    ByVal ESLORA As String,  _
                    ByVal CALADO As String,  _
                    ByVal LETRADELLAMADA As String,  _
                    ByVal MANGA As String,  _
                    ByVal F_ETA As String,  _
                    ByVal F_ETF As String,  _
                    ByVal PAISORIGEN As String,  _
                    ByVal PAISDESTINO As String,  _
                    ByVal PUERTOORIGEN As String,  _
                    ByVal PUERTODESTINO As String,  _
                    ByVal CTEAFACTURAR As String,  _
                    ByVal TIPOCARGAIMPO As String,  _
                    ByVal TIPOCARGAEXPO As String,  _
                    ByVal DESCRIPCARGAIMPO As String,  _
                    ByVal DESCRIPCARGAEXPO As String,  _
                    ByVal TONESTIMADAIMPO As String,  _
                    ByVal TONESTIMADAEXPO As String,  _
                    ByVal DESGPREVIMPO As String,  _
                    ByVal CARGPREVEXPO As String,  _
                    ByVal MMSI As String,  _
                    ByVal REMOLCADOR As String,  _
                    ByVal PILOTOS As String,  _
                    ByVal TIPOCARGACABENT As String,  _
                    ByVal TIPOCARGACABSAL As String,  _
                    ByVal DESCRIPCARGACABENT As String,  _
                    ByVal DESCRIPCARGACABSAL As String,  _
                    ByVal TONESTIMADACABENT As String,  _
                    ByVal TONESTIMADACABSAL As String,  _
                    ByVal DESGPREVCABENT As String,  _
                    ByVal CARGPREVCABSAL As String,  _
                    ByVal OBSERVACIONES As String,  _
                    ByVal FIRMA As String) As AVISOARRIBO_IMPRESIONRow
            Dim rowAVISOARRIBO_IMPRESIONRow As AVISOARRIBO_IMPRESIONRow = CType(Me.NewRow,AVISOARRIBO_IMPRESIONRow)
            Dim columnValuesArray() As Object = New Object() {CODIGO, FECHA_CREACION, EMISOR, VIAJE, IDBUQUE, BUQUE, BANDERA, TRB, TRN, ESLORA, CALADO, LETRADELLAMADA, MANGA, F_ETA, F_ETF, PAISORIGEN, PAISDESTINO, PUERTOORIGEN, PUERTODESTINO, CTEAFACTURAR, TIPOCARGAIMPO, TIPOCARGAEXPO, DESCRIPCARGAIMPO, DESCRIPCARGAEXPO, TONESTIMADAIMPO, TONESTIMADAEXPO, DESGPREVIMPO, CARGPREVEXPO, MMSI, REMOLCADOR, PILOTOS, TIPOCARGACABENT, TIPOCARGACABSAL, DESCRIPCARGACABENT, DESCRIPCARGACABSAL, TONESTIMADACABENT, TONESTIMADACABSAL, DESGPREVCABENT, CARGPREVCABSAL, OBSERVACIONES, FIRMA}
            rowAVISOARRIBO_IMPRESIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAVISOARRIBO_IMPRESIONRow)
            Return rowAVISOARRIBO_IMPRESIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AVISOARRIBO_IMPRESIONDataTable = CType(MyBase.Clone,AVISOARRIBO_IMPRESIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AVISOARRIBO_IMPRESIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnFECHA_CREACION = MyBase.Columns("FECHA_CREACION")
            Me.columnEMISOR = MyBase.Columns("EMISOR")
            Me.columnVIAJE = MyBase.Columns("VIAJE")
            Me.columnIDBUQUE = MyBase.Columns("IDBUQUE")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnBANDERA = MyBase.Columns("BANDERA")
            Me.columnTRB = MyBase.Columns("TRB")
            Me.columnTRN = MyBase.Columns("TRN")
            Me.columnESLORA = MyBase.Columns("ESLORA")
            Me.columnCALADO = MyBase.Columns("CALADO")
            Me.columnLETRADELLAMADA = MyBase.Columns("LETRADELLAMADA")
            Me.columnMANGA = MyBase.Columns("MANGA")
            Me.columnF_ETA = MyBase.Columns("F_ETA")
            Me.columnF_ETF = MyBase.Columns("F_ETF")
            Me.columnPAISORIGEN = MyBase.Columns("PAISORIGEN")
            Me.columnPAISDESTINO = MyBase.Columns("PAISDESTINO")
            Me.columnPUERTOORIGEN = MyBase.Columns("PUERTOORIGEN")
            Me.columnPUERTODESTINO = MyBase.Columns("PUERTODESTINO")
            Me.columnCTEAFACTURAR = MyBase.Columns("CTEAFACTURAR")
            Me.columnTIPOCARGAIMPO = MyBase.Columns("TIPOCARGAIMPO")
            Me.columnTIPOCARGAEXPO = MyBase.Columns("TIPOCARGAEXPO")
            Me.columnDESCRIPCARGAIMPO = MyBase.Columns("DESCRIPCARGAIMPO")
            Me.columnDESCRIPCARGAEXPO = MyBase.Columns("DESCRIPCARGAEXPO")
            Me.columnTONESTIMADAIMPO = MyBase.Columns("TONESTIMADAIMPO")
            Me.columnTONESTIMADAEXPO = MyBase.Columns("TONESTIMADAEXPO")
            Me.columnDESGPREVIMPO = MyBase.Columns("DESGPREVIMPO")
            Me.columnCARGPREVEXPO = MyBase.Columns("CARGPREVEXPO")
            Me.columnMMSI = MyBase.Columns("MMSI")
            Me.columnREMOLCADOR = MyBase.Columns("REMOLCADOR")
            Me.columnPILOTOS = MyBase.Columns("PILOTOS")
            Me.columnTIPOCARGACABENT = MyBase.Columns("TIPOCARGACABENT")
            Me.columnTIPOCARGACABSAL = MyBase.Columns("TIPOCARGACABSAL")
            Me.columnDESCRIPCARGACABENT = MyBase.Columns("DESCRIPCARGACABENT")
            Me.columnDESCRIPCARGACABSAL = MyBase.Columns("DESCRIPCARGACABSAL")
            Me.columnTONESTIMADACABENT = MyBase.Columns("TONESTIMADACABENT")
            Me.columnTONESTIMADACABSAL = MyBase.Columns("TONESTIMADACABSAL")
            Me.columnDESGPREVCABENT = MyBase.Columns("DESGPREVCABENT")
            Me.columnCARGPREVCABSAL = MyBase.Columns("CARGPREVCABSAL")
            Me.columnOBSERVACIONES = MyBase.Columns("OBSERVACIONES")
            Me.columnFIRMA = MyBase.Columns("FIRMA")
        End Sub
        
    End Class
    
End Class
