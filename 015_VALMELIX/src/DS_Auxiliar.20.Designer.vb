Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PLANEACIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDVIAJE = New Global.System.Data.DataColumn("NIDVIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDVIAJE)
            Me.columnNOMBRE_BUQUE = New Global.System.Data.DataColumn("NOMBRE_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_BUQUE)
            Me.columnFETA = New Global.System.Data.DataColumn("FETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFETA)
            Me.columnFETF = New Global.System.Data.DataColumn("FETF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFETF)
            Me.columnFINIOP = New Global.System.Data.DataColumn("FINIOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINIOP)
            Me.columnFFINOP = New Global.System.Data.DataColumn("FFINOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFINOP)
            Me.columnFATRAQUEPOSIBLE = New Global.System.Data.DataColumn("FATRAQUEPOSIBLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATRAQUEPOSIBLE)
            Me.columnTOTAL_GANCHOS = New Global.System.Data.DataColumn("TOTAL_GANCHOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_GANCHOS)
            Me.columnTOTAL_TONELADAS = New Global.System.Data.DataColumn("TOTAL_TONELADAS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_TONELADAS)
            Me.columnPCTCAMION = New Global.System.Data.DataColumn("PCTCAMION", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCTCAMION)
            Me.columnPCTFFCC = New Global.System.Data.DataColumn("PCTFFCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCTFFCC)
            Me.columnPCTALMACEN = New Global.System.Data.DataColumn("PCTALMACEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCTALMACEN)
            Me.columnCANTIDAD_CAMION = New Global.System.Data.DataColumn("CANTIDAD_CAMION", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD_CAMION)
            Me.columnCANTIDAD_FFCC = New Global.System.Data.DataColumn("CANTIDAD_FFCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD_FFCC)
            Me.columnDOCUMENTO_CODIGO = New Global.System.Data.DataColumn("DOCUMENTO_CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENTO_CODIGO)
            Me.columnDOCUMENTO_USUARIO = New Global.System.Data.DataColumn("DOCUMENTO_USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENTO_USUARIO)
            Me.columnDOCUMENTO_FECHA = New Global.System.Data.DataColumn("DOCUMENTO_FECHA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENTO_FECHA)
            Me.columnOBSERVACIONES = New Global.System.Data.DataColumn("OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVACIONES)
            Me.columnIMPO_TOTAL_GANCHOS = New Global.System.Data.DataColumn("IMPO_TOTAL_GANCHOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_TOTAL_GANCHOS)
            Me.columnIMPO_TOTAL_TONELADAS = New Global.System.Data.DataColumn("IMPO_TOTAL_TONELADAS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_TOTAL_TONELADAS)
            Me.columnIMPO_PCT_CAMION = New Global.System.Data.DataColumn("IMPO_PCT_CAMION", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_PCT_CAMION)
            Me.columnIMPO_PCT_FFCC = New Global.System.Data.DataColumn("IMPO_PCT_FFCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_PCT_FFCC)
            Me.columnIMPO_PCT_ALMACEN = New Global.System.Data.DataColumn("IMPO_PCT_ALMACEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_PCT_ALMACEN)
            Me.columnIMPO_CANTIDAD_CAMION = New Global.System.Data.DataColumn("IMPO_CANTIDAD_CAMION", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_CANTIDAD_CAMION)
            Me.columnIMPO_CANTIDAD_FFCC = New Global.System.Data.DataColumn("IMPO_CANTIDAD_FFCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_CANTIDAD_FFCC)
            Me.columnIMPO_OBSERVACIONES = New Global.System.Data.DataColumn("IMPO_OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_OBSERVACIONES)
            Me.columnIMPO_FINICIOOPERACION = New Global.System.Data.DataColumn("IMPO_FINICIOOPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_FINICIOOPERACION)
            Me.columnIMPO_FFINOPERACION = New Global.System.Data.DataColumn("IMPO_FFINOPERACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_FFINOPERACION)
            Me.columnTOTAL_GANCHOS.DefaultValue = CType(0,Decimal)
            Me.columnTOTAL_TONELADAS.DefaultValue = CType(0,Double)
            Me.columnPCTCAMION.DefaultValue = CType(0,Decimal)
            Me.columnPCTFFCC.DefaultValue = CType(0,Decimal)
            Me.columnPCTALMACEN.DefaultValue = CType(0,Decimal)
            Me.columnCANTIDAD_CAMION.DefaultValue = CType(0,Decimal)
            Me.columnCANTIDAD_FFCC.DefaultValue = CType(0,Decimal)
            Me.columnIMPO_TOTAL_GANCHOS.DefaultValue = CType(0,Decimal)
            Me.columnIMPO_TOTAL_TONELADAS.DefaultValue = CType(0,Double)
            Me.columnIMPO_PCT_CAMION.DefaultValue = CType(0,Decimal)
            Me.columnIMPO_PCT_FFCC.DefaultValue = CType(0,Decimal)
            Me.columnIMPO_PCT_ALMACEN.DefaultValue = CType(0,Decimal)
            Me.columnIMPO_CANTIDAD_CAMION.DefaultValue = CType(0,Decimal)
            Me.columnIMPO_CANTIDAD_FFCC.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPLANEACIONRow() As PLANEACIONRow
            Return CType(Me.NewRow,PLANEACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PLANEACIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PLANEACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PLANEACIONRowChangedEvent) Is Nothing) Then
                RaiseEvent PLANEACIONRowChanged(Me, New PLANEACIONRowChangeEvent(CType(e.Row,PLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PLANEACIONRowChangingEvent) Is Nothing) Then
                RaiseEvent PLANEACIONRowChanging(Me, New PLANEACIONRowChangeEvent(CType(e.Row,PLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PLANEACIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent PLANEACIONRowDeleted(Me, New PLANEACIONRowChangeEvent(CType(e.Row,PLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PLANEACIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent PLANEACIONRowDeleting(Me, New PLANEACIONRowChangeEvent(CType(e.Row,PLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePLANEACIONRow(ByVal row As PLANEACIONRow)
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
            attribute2.FixedValue = "PLANEACIONDataTable"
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
    Partial Public Class ACTAPLANEACIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnBUQUE As Global.System.Data.DataColumn
        
        Private columnCONSIGNATARIA As Global.System.Data.DataColumn
        
        Private columnAGENTE_ADUANAL As Global.System.Data.DataColumn
        
        Private columnMANIOBRISTA As Global.System.Data.DataColumn
        
        Private columnCLIENTE As Global.System.Data.DataColumn
        
        Private columnMUELLE_PROPUESTO As Global.System.Data.DataColumn
        
        Private columnPROD_IMPOEXPO As Global.System.Data.DataColumn
        
        Private columnPORC_CAMIONES As Global.System.Data.DataColumn
        
        Private columnPORC_FFCC As Global.System.Data.DataColumn
        
        Private columnTONS_IMPO As Global.System.Data.DataColumn
        
        Private columnTONS_EXPO As Global.System.Data.DataColumn
        
        Private columnCONT_IMPO As Global.System.Data.DataColumn
        
        Private columnCONT_EXPO As Global.System.Data.DataColumn
        
        Private columnPROD_MINIMA As Global.System.Data.DataColumn
        
        Private columnIMPO_LLENO_20 As Global.System.Data.DataColumn
        
        Private columnIMPO_LLENO_40 As Global.System.Data.DataColumn
        
        Private columnIMPO_VACIO_20 As Global.System.Data.DataColumn
        
        Private columnIMPO_VACIO_40 As Global.System.Data.DataColumn
        
        Private columnEXPO_LLENO_20 As Global.System.Data.DataColumn
        
        Private columnEXPO_LLENO_40 As Global.System.Data.DataColumn
        
        Private columnEXPO_VACIO_20 As Global.System.Data.DataColumn
        
        Private columnEXPO_VACIO_40 As Global.System.Data.DataColumn
        
        Private columnTRANS_LLENO_20 As Global.System.Data.DataColumn
        
        Private columnTRANS_LLENO_40 As Global.System.Data.DataColumn
        
        Private columnTRANS_VACIO_20 As Global.System.Data.DataColumn
        
        Private columnTRANS_VACIO_40 As Global.System.Data.DataColumn
        
        Private columnGANCHOS_IMPO As Global.System.Data.DataColumn
        
        Private columnGANCHOS_EXPO As Global.System.Data.DataColumn
        
        Private columnTERMINO_FIO As Global.System.Data.DataColumn
        
        Private columnTERMINO_LINEA As Global.System.Data.DataColumn
        
        Private columnEQUIPO_UTILIZAR As Global.System.Data.DataColumn
        
        Private columnFEC_TENTA_INI_OP As Global.System.Data.DataColumn
        
        Private columnFEC_TENTA_FIN_OP As Global.System.Data.DataColumn
        
        Private columnTIEMPO_OP As Global.System.Data.DataColumn
        
        Private columnTIEMPO_CIERRE_EXPO As Global.System.Data.DataColumn
        
        Private columnTIEMPO_TENTA_ZARPE As Global.System.Data.DataColumn
        
        Private columnOBSERVACIONES As Global.System.Data.DataColumn
        
        Private columnFIRMA_API_OPERACIONES As Global.System.Data.DataColumn
        
        Private columnFIRMA_RECINTO_FISCALIZADO As Global.System.Data.DataColumn
        
        Private columnFIRMA_AGENCIA_NAVIERA As Global.System.Data.DataColumn
        
        Private columnFIRMA_MANIOBRISTAS As Global.System.Data.DataColumn
        
        Private columnFIRMA_AGENTES_ADUANALES As Global.System.Data.DataColumn
        
        Private columnFEC_ELABORACION As Global.System.Data.DataColumn
        
        Private columnPASAJEROS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ACTAPLANEACION"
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
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONSIGNATARIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONSIGNATARIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGENTE_ADUANALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGENTE_ADUANAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANIOBRISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUELLE_PROPUESTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUELLE_PROPUESTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROD_IMPOEXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROD_IMPOEXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PORC_CAMIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORC_CAMIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PORC_FFCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORC_FFCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONS_IMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONS_IMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONS_EXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONS_EXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONT_IMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_IMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONT_EXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_EXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROD_MINIMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROD_MINIMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_LLENO_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_LLENO_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_LLENO_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_LLENO_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_VACIO_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_VACIO_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPO_VACIO_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPO_VACIO_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPO_LLENO_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPO_LLENO_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPO_LLENO_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPO_LLENO_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPO_VACIO_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPO_VACIO_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPO_VACIO_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPO_VACIO_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANS_LLENO_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANS_LLENO_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANS_LLENO_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANS_LLENO_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANS_VACIO_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANS_VACIO_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANS_VACIO_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANS_VACIO_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GANCHOS_IMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGANCHOS_IMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GANCHOS_EXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGANCHOS_EXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMINO_FIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMINO_FIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMINO_LINEAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMINO_LINEA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQUIPO_UTILIZARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQUIPO_UTILIZAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEC_TENTA_INI_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEC_TENTA_INI_OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEC_TENTA_FIN_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEC_TENTA_FIN_OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIEMPO_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIEMPO_OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIEMPO_CIERRE_EXPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIEMPO_CIERRE_EXPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIEMPO_TENTA_ZARPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIEMPO_TENTA_ZARPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSERVACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRMA_API_OPERACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA_API_OPERACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRMA_RECINTO_FISCALIZADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA_RECINTO_FISCALIZADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRMA_AGENCIA_NAVIERAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA_AGENCIA_NAVIERA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRMA_MANIOBRISTASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA_MANIOBRISTAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRMA_AGENTES_ADUANALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA_AGENTES_ADUANALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEC_ELABORACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEC_ELABORACION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PASAJEROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASAJEROS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ACTAPLANEACIONRow
            Get
                Return CType(Me.Rows(index),ACTAPLANEACIONRow)
            End Get
        End Property
        
        Public Event ACTAPLANEACIONRowChanging As ACTAPLANEACIONRowChangeEventHandler
        
        Public Event ACTAPLANEACIONRowChanged As ACTAPLANEACIONRowChangeEventHandler
        
        Public Event ACTAPLANEACIONRowDeleting As ACTAPLANEACIONRowChangeEventHandler
        
        Public Event ACTAPLANEACIONRowDeleted As ACTAPLANEACIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddACTAPLANEACIONRow(ByVal row As ACTAPLANEACIONRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
