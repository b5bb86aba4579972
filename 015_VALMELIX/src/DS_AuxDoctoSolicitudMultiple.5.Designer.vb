Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLERECTIFICADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "SOLMULTIPLERECTIFICADataTable"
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
    Partial Public Class IMPEXPEMISORRECEPTORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIMP_BUQUE As Global.System.Data.DataColumn
        
        Private columnIMP_CONOCIMIENTO_MARITIMO As Global.System.Data.DataColumn
        
        Private columnIMP_PUERTO_ORIGEN As Global.System.Data.DataColumn
        
        Private columnIMP_PAIS_ORIGEN As Global.System.Data.DataColumn
        
        Private columnIMPORTADOR As Global.System.Data.DataColumn
        
        Private columnIMP_DIRECCION As Global.System.Data.DataColumn
        
        Private columnIMP_CIUDAD As Global.System.Data.DataColumn
        
        Private columnIMP_RFC As Global.System.Data.DataColumn
        
        Private columnIMP_REG As Global.System.Data.DataColumn
        
        Private columnIMP_VIAJE As Global.System.Data.DataColumn
        
        Private columnEXP_BUQUE As Global.System.Data.DataColumn
        
        Private columnEXP_NOBOOKING As Global.System.Data.DataColumn
        
        Private columnEXP_PUERTO_DESTINO As Global.System.Data.DataColumn
        
        Private columnEXPORTADOR As Global.System.Data.DataColumn
        
        Private columnEXP_DIRECCION As Global.System.Data.DataColumn
        
        Private columnEXP_CIUDAD As Global.System.Data.DataColumn
        
        Private columnEXP_RFC As Global.System.Data.DataColumn
        
        Private columnEXP_FECHA_ETA As Global.System.Data.DataColumn
        
        Private columnEXP_REG As Global.System.Data.DataColumn
        
        Private columnEXP_VIAJE As Global.System.Data.DataColumn
        
        Private columnER_DESDE_REC_FISCA As Global.System.Data.DataColumn
        
        Private columnER_HASTA_REC_FISCA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_AUTORIZA As Global.System.Data.DataColumn
        
        Private columnAA_NOMBRE As Global.System.Data.DataColumn
        
        Private columnPATENTE As Global.System.Data.DataColumn
        
        Private columnAA_RFC As Global.System.Data.DataColumn
        
        Private columnAA_REPRESENTANTE_LEGAL As Global.System.Data.DataColumn
        
        Private columnALMACEN As Global.System.Data.DataColumn
        
        Private columnTRAMO As Global.System.Data.DataColumn
        
        Private columnFILA As Global.System.Data.DataColumn
        
        Private columnCOLUMNA As Global.System.Data.DataColumn
        
        Private columnNIVEL As Global.System.Data.DataColumn
        
        Private columnRECIBI_LORVOTIX As Global.System.Data.DataColumn

        Private columnRECIBI_APIVER As Global.System.Data.DataColumn
        
        Private columnENTREGUE_AADUANAL As Global.System.Data.DataColumn
        
        Private columnDATOS_VEHICULO As Global.System.Data.DataColumn
        
        Private columnLINEA_TRANSPORTISTA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_CHOFER As Global.System.Data.DataColumn
        
        Private columnPLACAS As Global.System.Data.DataColumn
        
        Private columnNO_ECONOMICO As Global.System.Data.DataColumn
        
        Private columnNO_LICENCIA As Global.System.Data.DataColumn
        
        Private columnEXP_PAIS_DESTINO As Global.System.Data.DataColumn
        
        Private columnEXP_CP As Global.System.Data.DataColumn
        
        Private columnIMP_CP As Global.System.Data.DataColumn
        
        Private columnFECHA_SOLICITUD As Global.System.Data.DataColumn
        
        Private columnPEDIMENTO23 As Global.System.Data.DataColumn
        
        Private columnPEDIMENTO34 As Global.System.Data.DataColumn
        
        Private columnIMP_FECHA_ETA As Global.System.Data.DataColumn
        
        Private columnREGIMEN As Global.System.Data.DataColumn
        
        Private columnREGIMEN_IMPO As Global.System.Data.DataColumn
        
        Private columnEXP_PUERTO_DESCARGA As Global.System.Data.DataColumn
        
        Private columnEXP_DESTINO_FINAL As Global.System.Data.DataColumn
        
        Private columnSELLODIGITAL As Global.System.Data.DataColumn
        
        Private columnIMPOR As Global.System.Data.DataColumn
        
        Private columnEXPOR As Global.System.Data.DataColumn
        
        Private columnFOLIO_INGRESO As Global.System.Data.DataColumn
        
        Private columnFECHA_EMISION As Global.System.Data.DataColumn
        
        Private columnART23 As Global.System.Data.DataColumn
        
        Private columnART15 As Global.System.Data.DataColumn
        
        Private columnART34 As Global.System.Data.DataColumn
        
        Private columnART10 As Global.System.Data.DataColumn
        
        Private columnCANT_CLASE As Global.System.Data.DataColumn
        
        Private columnCONTENIDO As Global.System.Data.DataColumn
        
        Private columnART34_PEDIMENTO As Global.System.Data.DataColumn
        
        Private columnAGENCIA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IMPEXPEMISORRECEPTOR"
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
        Public ReadOnly Property IMP_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_CONOCIMIENTO_MARITIMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_CONOCIMIENTO_MARITIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_PUERTO_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_PUERTO_ORIGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_PAIS_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_PAIS_ORIGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPORTADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTADOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_DIRECCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_DIRECCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_CIUDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_CIUDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_RFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_REGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_REG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_VIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_VIAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_BUQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_BUQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_NOBOOKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_NOBOOKING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_PUERTO_DESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_PUERTO_DESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPORTADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPORTADOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_DIRECCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_DIRECCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_CIUDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_CIUDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_RFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_FECHA_ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_FECHA_ETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_REGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_REG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_VIAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_VIAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ER_DESDE_REC_FISCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnER_DESDE_REC_FISCA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ER_HASTA_REC_FISCAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnER_HASTA_REC_FISCA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_AUTORIZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_AUTORIZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AA_NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAA_NOMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PATENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AA_RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAA_RFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AA_REPRESENTANTE_LEGALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAA_REPRESENTANTE_LEGAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALMACENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALMACEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRAMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FILAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLUMNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLUMNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECIBI_LORVOTIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIBI_LORVOTIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECIBI_APIVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIBI_APIVER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTREGUE_AADUANALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTREGUE_AADUANAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATOS_VEHICULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATOS_VEHICULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINEA_TRANSPORTISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA_TRANSPORTISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_CHOFERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_CHOFER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLACASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLACAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NO_ECONOMICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_ECONOMICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NO_LICENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_LICENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_PAIS_DESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_PAIS_DESTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHA_SOLICITUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_SOLICITUD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PEDIMENTO23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEDIMENTO23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PEDIMENTO34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEDIMENTO34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMP_FECHA_ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMP_FECHA_ETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGIMEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REGIMEN_IMPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREGIMEN_IMPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_PUERTO_DESCARGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_PUERTO_DESCARGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXP_DESTINO_FINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXP_DESTINO_FINAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SELLODIGITALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSELLODIGITAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FOLIO_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIO_INGRESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHA_EMISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_EMISION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnART10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANT_CLASEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANT_CLASE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTENIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTENIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART34_PEDIMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART34_PEDIMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGENCIA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IMPEXPEMISORRECEPTORRow
            Get
                Return CType(Me.Rows(index),IMPEXPEMISORRECEPTORRow)
            End Get
        End Property
        
        Public Event IMPEXPEMISORRECEPTORRowChanging As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        Public Event IMPEXPEMISORRECEPTORRowChanged As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        Public Event IMPEXPEMISORRECEPTORRowDeleting As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        Public Event IMPEXPEMISORRECEPTORRowDeleted As IMPEXPEMISORRECEPTORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIMPEXPEMISORRECEPTORRow(ByVal row As IMPEXPEMISORRECEPTORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIMPEXPEMISORRECEPTORRow( _
                    ByVal IMP_BUQUE As String,  _
                    ByVal IMP_CONOCIMIENTO_MARITIMO As String,  _
                    ByVal IMP_PUERTO_ORIGEN As String,  _
                    ByVal IMP_PAIS_ORIGEN As String,  _
                    ByVal IMPORTADOR As String,  _
                    ByVal IMP_DIRECCION As String,  _
                    ByVal IMP_CIUDAD As String,  _
                    ByVal IMP_RFC As String,  _
                    ByVal IMP_REG As String,  _
                    ByVal IMP_VIAJE As String,  _
                    ByVal EXP_BUQUE As String,  _
                    ByVal EXP_NOBOOKING As String,  _
                    ByVal EXP_PUERTO_DESTINO As String,  _
                    ByVal EXPORTADOR As String,  _
                    ByVal EXP_DIRECCION As String,  _
                    ByVal EXP_CIUDAD As String,  _
                    ByVal EXP_RFC As String,  _
                    ByVal EXP_FECHA_ETA As String,  _
                    ByVal EXP_REG As String,  _
                    ByVal EXP_VIAJE As String,  _
                    ByVal ER_DESDE_REC_FISCA As String,  _
                    ByVal ER_HASTA_REC_FISCA As String,  _
                    ByVal NOMBRE_AUTORIZA As String,  _
                    ByVal AA_NOMBRE As String,  _
                    ByVal PATENTE As String,  _
                    ByVal AA_RFC As String,  _
                    ByVal AA_REPRESENTANTE_LEGAL As String,  _
                    ByVal ALMACEN As String,  _
                    ByVal TRAMO As String,  _
                    ByVal FILA As String,  _
                    ByVal COLUMNA As String,  _
                    ByVal NIVEL As String,  _
                    ByVal RECIBI_LORVOTIX As String,  _
                    ByVal ENTREGUE_AADUANAL As String,  _
                    ByVal DATOS_VEHICULO As String,  _
                    ByVal LINEA_TRANSPORTISTA As String,  _
                    ByVal NOMBRE_CHOFER As String,  _
                    ByVal PLACAS As String,  _
                    ByVal NO_ECONOMICO As String,  _
                    ByVal NO_LICENCIA As String,  _
                    ByVal EXP_PAIS_DESTINO As String,  _
                    ByVal EXP_CP As String,  _
                    ByVal IMP_CP As String,  _
                    ByVal FECHA_SOLICITUD As String,  _
                    ByVal PEDIMENTO23 As String,  _
                    ByVal PEDIMENTO34 As String,  _
                    ByVal IMP_FECHA_ETA As String,  _
                    ByVal REGIMEN As String,  _
                    ByVal REGIMEN_IMPO As String,  _
                    ByVal EXP_PUERTO_DESCARGA As String,  _
                    ByVal EXP_DESTINO_FINAL As String,  _
                    ByVal SELLODIGITAL As String,  _
                    ByVal IMPOR As String,  _
                    ByVal EXPOR As String,  _
                    ByVal FOLIO_INGRESO As String,  _
                    ByVal FECHA_EMISION As String,  _
                    ByVal ART23 As String,  _
                    ByVal ART15 As String,  _
                    ByVal ART34 As String,  _
                    ByVal ART10 As String,  _
                    ByVal CANT_CLASE As String,  _
                    ByVal CONTENIDO As String,  _
                    ByVal ART34_PEDIMENTO As String,  _
                    ByVal AGENCIA As String) As IMPEXPEMISORRECEPTORRow
            Dim rowIMPEXPEMISORRECEPTORRow As IMPEXPEMISORRECEPTORRow = CType(Me.NewRow,IMPEXPEMISORRECEPTORRow)
            Dim columnValuesArray() As Object = New Object() {IMP_BUQUE, IMP_CONOCIMIENTO_MARITIMO, IMP_PUERTO_ORIGEN, IMP_PAIS_ORIGEN, IMPORTADOR, IMP_DIRECCION, IMP_CIUDAD, IMP_RFC, IMP_REG, IMP_VIAJE, EXP_BUQUE, EXP_NOBOOKING, EXP_PUERTO_DESTINO, EXPORTADOR, EXP_DIRECCION, EXP_CIUDAD, EXP_RFC, EXP_FECHA_ETA, EXP_REG, EXP_VIAJE, ER_DESDE_REC_FISCA, ER_HASTA_REC_FISCA, NOMBRE_AUTORIZA, AA_NOMBRE, PATENTE, AA_RFC, AA_REPRESENTANTE_LEGAL, ALMACEN, TRAMO, FILA, COLUMNA, NIVEL, RECIBI_LORVOTIX, ENTREGUE_AADUANAL, DATOS_VEHICULO, LINEA_TRANSPORTISTA, NOMBRE_CHOFER, PLACAS, NO_ECONOMICO, NO_LICENCIA, EXP_PAIS_DESTINO, EXP_CP, IMP_CP, FECHA_SOLICITUD, PEDIMENTO23, PEDIMENTO34, IMP_FECHA_ETA, REGIMEN, REGIMEN_IMPO, EXP_PUERTO_DESCARGA, EXP_DESTINO_FINAL, SELLODIGITAL, IMPOR, EXPOR, FOLIO_INGRESO, FECHA_EMISION, ART23, ART15, ART34, ART10, CANT_CLASE, CONTENIDO, ART34_PEDIMENTO, AGENCIA}
            rowIMPEXPEMISORRECEPTORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIMPEXPEMISORRECEPTORRow)
            Return rowIMPEXPEMISORRECEPTORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IMPEXPEMISORRECEPTORDataTable = CType(MyBase.Clone,IMPEXPEMISORRECEPTORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IMPEXPEMISORRECEPTORDataTable
        End Function
        
    End Class
    
End Class
