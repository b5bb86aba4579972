Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPEXPEMISORRECEPTORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIMP_BUQUE = MyBase.Columns("IMP_BUQUE")
            Me.columnIMP_CONOCIMIENTO_MARITIMO = MyBase.Columns("IMP_CONOCIMIENTO_MARITIMO")
            Me.columnIMP_PUERTO_ORIGEN = MyBase.Columns("IMP_PUERTO_ORIGEN")
            Me.columnIMP_PAIS_ORIGEN = MyBase.Columns("IMP_PAIS_ORIGEN")
            Me.columnIMPORTADOR = MyBase.Columns("IMPORTADOR")
            Me.columnIMP_DIRECCION = MyBase.Columns("IMP_DIRECCION")
            Me.columnIMP_CIUDAD = MyBase.Columns("IMP_CIUDAD")
            Me.columnIMP_RFC = MyBase.Columns("IMP_RFC")
            Me.columnIMP_REG = MyBase.Columns("IMP_REG")
            Me.columnIMP_VIAJE = MyBase.Columns("IMP_VIAJE")
            Me.columnEXP_BUQUE = MyBase.Columns("EXP_BUQUE")
            Me.columnEXP_NOBOOKING = MyBase.Columns("EXP_NOBOOKING")
            Me.columnEXP_PUERTO_DESTINO = MyBase.Columns("EXP_PUERTO_DESTINO")
            Me.columnEXPORTADOR = MyBase.Columns("EXPORTADOR")
            Me.columnEXP_DIRECCION = MyBase.Columns("EXP_DIRECCION")
            Me.columnEXP_CIUDAD = MyBase.Columns("EXP_CIUDAD")
            Me.columnEXP_RFC = MyBase.Columns("EXP_RFC")
            Me.columnEXP_FECHA_ETA = MyBase.Columns("EXP_FECHA_ETA")
            Me.columnEXP_REG = MyBase.Columns("EXP_REG")
            Me.columnEXP_VIAJE = MyBase.Columns("EXP_VIAJE")
            Me.columnER_DESDE_REC_FISCA = MyBase.Columns("ER_DESDE_REC_FISCA")
            Me.columnER_HASTA_REC_FISCA = MyBase.Columns("ER_HASTA_REC_FISCA")
            Me.columnNOMBRE_AUTORIZA = MyBase.Columns("NOMBRE_AUTORIZA")
            Me.columnAA_NOMBRE = MyBase.Columns("AA_NOMBRE")
            Me.columnPATENTE = MyBase.Columns("PATENTE")
            Me.columnAA_RFC = MyBase.Columns("AA_RFC")
            Me.columnAA_REPRESENTANTE_LEGAL = MyBase.Columns("AA_REPRESENTANTE_LEGAL")
            Me.columnALMACEN = MyBase.Columns("ALMACEN")
            Me.columnTRAMO = MyBase.Columns("TRAMO")
            Me.columnFILA = MyBase.Columns("FILA")
            Me.columnCOLUMNA = MyBase.Columns("COLUMNA")
            Me.columnNIVEL = MyBase.Columns("NIVEL")
            Me.columnRECIBI_APIVER = MyBase.Columns("RECIBI_APIVER")
            Me.columnENTREGUE_AADUANAL = MyBase.Columns("ENTREGUE_AADUANAL")
            Me.columnDATOS_VEHICULO = MyBase.Columns("DATOS_VEHICULO")
            Me.columnLINEA_TRANSPORTISTA = MyBase.Columns("LINEA_TRANSPORTISTA")
            Me.columnNOMBRE_CHOFER = MyBase.Columns("NOMBRE_CHOFER")
            Me.columnPLACAS = MyBase.Columns("PLACAS")
            Me.columnNO_ECONOMICO = MyBase.Columns("NO_ECONOMICO")
            Me.columnNO_LICENCIA = MyBase.Columns("NO_LICENCIA")
            Me.columnEXP_PAIS_DESTINO = MyBase.Columns("EXP_PAIS_DESTINO")
            Me.columnEXP_CP = MyBase.Columns("EXP_CP")
            Me.columnIMP_CP = MyBase.Columns("IMP_CP")
            Me.columnFECHA_SOLICITUD = MyBase.Columns("FECHA_SOLICITUD")
            Me.columnPEDIMENTO23 = MyBase.Columns("PEDIMENTO23")
            Me.columnPEDIMENTO34 = MyBase.Columns("PEDIMENTO34")
            Me.columnIMP_FECHA_ETA = MyBase.Columns("IMP_FECHA_ETA")
            Me.columnREGIMEN = MyBase.Columns("REGIMEN")
            Me.columnREGIMEN_IMPO = MyBase.Columns("REGIMEN_IMPO")
            Me.columnEXP_PUERTO_DESCARGA = MyBase.Columns("EXP_PUERTO_DESCARGA")
            Me.columnEXP_DESTINO_FINAL = MyBase.Columns("EXP_DESTINO_FINAL")
            Me.columnSELLODIGITAL = MyBase.Columns("SELLODIGITAL")
            Me.columnIMPOR = MyBase.Columns("IMPOR")
            Me.columnEXPOR = MyBase.Columns("EXPOR")
            Me.columnFOLIO_INGRESO = MyBase.Columns("FOLIO_INGRESO")
            Me.columnFECHA_EMISION = MyBase.Columns("FECHA_EMISION")
            Me.columnART23 = MyBase.Columns("ART23")
            Me.columnART15 = MyBase.Columns("ART15")
            Me.columnART34 = MyBase.Columns("ART34")
            Me.columnART10 = MyBase.Columns("ART10")
            Me.columnCANT_CLASE = MyBase.Columns("CANT_CLASE")
            Me.columnCONTENIDO = MyBase.Columns("CONTENIDO")
            Me.columnART34_PEDIMENTO = MyBase.Columns("ART34_PEDIMENTO")
            Me.columnAGENCIA = MyBase.Columns("AGENCIA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIMP_BUQUE = New Global.System.Data.DataColumn("IMP_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_BUQUE)
            Me.columnIMP_CONOCIMIENTO_MARITIMO = New Global.System.Data.DataColumn("IMP_CONOCIMIENTO_MARITIMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_CONOCIMIENTO_MARITIMO)
            Me.columnIMP_PUERTO_ORIGEN = New Global.System.Data.DataColumn("IMP_PUERTO_ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_PUERTO_ORIGEN)
            Me.columnIMP_PAIS_ORIGEN = New Global.System.Data.DataColumn("IMP_PAIS_ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_PAIS_ORIGEN)
            Me.columnIMPORTADOR = New Global.System.Data.DataColumn("IMPORTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTADOR)
            Me.columnIMP_DIRECCION = New Global.System.Data.DataColumn("IMP_DIRECCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_DIRECCION)
            Me.columnIMP_CIUDAD = New Global.System.Data.DataColumn("IMP_CIUDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_CIUDAD)
            Me.columnIMP_RFC = New Global.System.Data.DataColumn("IMP_RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_RFC)
            Me.columnIMP_REG = New Global.System.Data.DataColumn("IMP_REG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_REG)
            Me.columnIMP_VIAJE = New Global.System.Data.DataColumn("IMP_VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_VIAJE)
            Me.columnEXP_BUQUE = New Global.System.Data.DataColumn("EXP_BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_BUQUE)
            Me.columnEXP_NOBOOKING = New Global.System.Data.DataColumn("EXP_NOBOOKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_NOBOOKING)
            Me.columnEXP_PUERTO_DESTINO = New Global.System.Data.DataColumn("EXP_PUERTO_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_PUERTO_DESTINO)
            Me.columnEXPORTADOR = New Global.System.Data.DataColumn("EXPORTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORTADOR)
            Me.columnEXP_DIRECCION = New Global.System.Data.DataColumn("EXP_DIRECCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_DIRECCION)
            Me.columnEXP_CIUDAD = New Global.System.Data.DataColumn("EXP_CIUDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_CIUDAD)
            Me.columnEXP_RFC = New Global.System.Data.DataColumn("EXP_RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_RFC)
            Me.columnEXP_FECHA_ETA = New Global.System.Data.DataColumn("EXP_FECHA_ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_FECHA_ETA)
            Me.columnEXP_REG = New Global.System.Data.DataColumn("EXP_REG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_REG)
            Me.columnEXP_VIAJE = New Global.System.Data.DataColumn("EXP_VIAJE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_VIAJE)
            Me.columnER_DESDE_REC_FISCA = New Global.System.Data.DataColumn("ER_DESDE_REC_FISCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_DESDE_REC_FISCA)
            Me.columnER_HASTA_REC_FISCA = New Global.System.Data.DataColumn("ER_HASTA_REC_FISCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_HASTA_REC_FISCA)
            Me.columnNOMBRE_AUTORIZA = New Global.System.Data.DataColumn("NOMBRE_AUTORIZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_AUTORIZA)
            Me.columnAA_NOMBRE = New Global.System.Data.DataColumn("AA_NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAA_NOMBRE)
            Me.columnPATENTE = New Global.System.Data.DataColumn("PATENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATENTE)
            Me.columnAA_RFC = New Global.System.Data.DataColumn("AA_RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAA_RFC)
            Me.columnAA_REPRESENTANTE_LEGAL = New Global.System.Data.DataColumn("AA_REPRESENTANTE_LEGAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAA_REPRESENTANTE_LEGAL)
            Me.columnALMACEN = New Global.System.Data.DataColumn("ALMACEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMACEN)
            Me.columnTRAMO = New Global.System.Data.DataColumn("TRAMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAMO)
            Me.columnFILA = New Global.System.Data.DataColumn("FILA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILA)
            Me.columnCOLUMNA = New Global.System.Data.DataColumn("COLUMNA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLUMNA)
            Me.columnNIVEL = New Global.System.Data.DataColumn("NIVEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIVEL)
            Me.columnRECIBI_APIVER = New Global.System.Data.DataColumn("RECIBI_APIVER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIBI_APIVER)
            Me.columnENTREGUE_AADUANAL = New Global.System.Data.DataColumn("ENTREGUE_AADUANAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTREGUE_AADUANAL)
            Me.columnDATOS_VEHICULO = New Global.System.Data.DataColumn("DATOS_VEHICULO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATOS_VEHICULO)
            Me.columnLINEA_TRANSPORTISTA = New Global.System.Data.DataColumn("LINEA_TRANSPORTISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA_TRANSPORTISTA)
            Me.columnNOMBRE_CHOFER = New Global.System.Data.DataColumn("NOMBRE_CHOFER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_CHOFER)
            Me.columnPLACAS = New Global.System.Data.DataColumn("PLACAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACAS)
            Me.columnNO_ECONOMICO = New Global.System.Data.DataColumn("NO_ECONOMICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_ECONOMICO)
            Me.columnNO_LICENCIA = New Global.System.Data.DataColumn("NO_LICENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_LICENCIA)
            Me.columnEXP_PAIS_DESTINO = New Global.System.Data.DataColumn("EXP_PAIS_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_PAIS_DESTINO)
            Me.columnEXP_CP = New Global.System.Data.DataColumn("EXP_CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_CP)
            Me.columnIMP_CP = New Global.System.Data.DataColumn("IMP_CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_CP)
            Me.columnFECHA_SOLICITUD = New Global.System.Data.DataColumn("FECHA_SOLICITUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_SOLICITUD)
            Me.columnPEDIMENTO23 = New Global.System.Data.DataColumn("PEDIMENTO23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEDIMENTO23)
            Me.columnPEDIMENTO34 = New Global.System.Data.DataColumn("PEDIMENTO34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEDIMENTO34)
            Me.columnIMP_FECHA_ETA = New Global.System.Data.DataColumn("IMP_FECHA_ETA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMP_FECHA_ETA)
            Me.columnREGIMEN = New Global.System.Data.DataColumn("REGIMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGIMEN)
            Me.columnREGIMEN_IMPO = New Global.System.Data.DataColumn("REGIMEN_IMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREGIMEN_IMPO)
            Me.columnEXP_PUERTO_DESCARGA = New Global.System.Data.DataColumn("EXP_PUERTO_DESCARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_PUERTO_DESCARGA)
            Me.columnEXP_DESTINO_FINAL = New Global.System.Data.DataColumn("EXP_DESTINO_FINAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXP_DESTINO_FINAL)
            Me.columnSELLODIGITAL = New Global.System.Data.DataColumn("SELLODIGITAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELLODIGITAL)
            Me.columnIMPOR = New Global.System.Data.DataColumn("IMPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPOR)
            Me.columnEXPOR = New Global.System.Data.DataColumn("EXPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPOR)
            Me.columnFOLIO_INGRESO = New Global.System.Data.DataColumn("FOLIO_INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOLIO_INGRESO)
            Me.columnFECHA_EMISION = New Global.System.Data.DataColumn("FECHA_EMISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_EMISION)
            Me.columnART23 = New Global.System.Data.DataColumn("ART23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART23)
            Me.columnART15 = New Global.System.Data.DataColumn("ART15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART15)
            Me.columnART34 = New Global.System.Data.DataColumn("ART34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART34)
            Me.columnART10 = New Global.System.Data.DataColumn("ART10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART10)
            Me.columnCANT_CLASE = New Global.System.Data.DataColumn("CANT_CLASE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANT_CLASE)
            Me.columnCONTENIDO = New Global.System.Data.DataColumn("CONTENIDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTENIDO)
            Me.columnART34_PEDIMENTO = New Global.System.Data.DataColumn("ART34_PEDIMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART34_PEDIMENTO)
            Me.columnAGENCIA = New Global.System.Data.DataColumn("AGENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGENCIA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIMPEXPEMISORRECEPTORRow() As IMPEXPEMISORRECEPTORRow
            Return CType(Me.NewRow,IMPEXPEMISORRECEPTORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IMPEXPEMISORRECEPTORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IMPEXPEMISORRECEPTORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IMPEXPEMISORRECEPTORRowChanged(Me, New IMPEXPEMISORRECEPTORRowChangeEvent(CType(e.Row,IMPEXPEMISORRECEPTORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IMPEXPEMISORRECEPTORRowChanging(Me, New IMPEXPEMISORRECEPTORRowChangeEvent(CType(e.Row,IMPEXPEMISORRECEPTORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IMPEXPEMISORRECEPTORRowDeleted(Me, New IMPEXPEMISORRECEPTORRowChangeEvent(CType(e.Row,IMPEXPEMISORRECEPTORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IMPEXPEMISORRECEPTORRowDeleting(Me, New IMPEXPEMISORRECEPTORRowChangeEvent(CType(e.Row,IMPEXPEMISORRECEPTORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIMPEXPEMISORRECEPTORRow(ByVal row As IMPEXPEMISORRECEPTORRow)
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
            attribute2.FixedValue = "IMPEXPEMISORRECEPTORDataTable"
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
    Partial Public Class DESCMERCANCIADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMARCASYNUMEROS As Global.System.Data.DataColumn
        
        Private columnCAPACIDAD As Global.System.Data.DataColumn
        
        Private columnSELLOS As Global.System.Data.DataColumn
        
        Private columnPESONETOMERC As Global.System.Data.DataColumn
        
        Private columnTARACONTENEDOR As Global.System.Data.DataColumn
        
        Private columnPESOBRUTO As Global.System.Data.DataColumn
        
        Private columnTIPO As Global.System.Data.DataColumn
        
        Private columnIMO As Global.System.Data.DataColumn
        
        Private columnUN As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        Private columnFOLIOS23 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DESCMERCANCIA"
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
        Public ReadOnly Property MARCASYNUMEROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARCASYNUMEROS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPACIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPACIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SELLOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSELLOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESONETOMERCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESONETOMERC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TARACONTENEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARACONTENEDOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESOBRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESOBRUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FOLIOS23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLIOS23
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DESCMERCANCIARow
            Get
                Return CType(Me.Rows(index),DESCMERCANCIARow)
            End Get
        End Property
        
        Public Event DESCMERCANCIARowChanging As DESCMERCANCIARowChangeEventHandler
        
        Public Event DESCMERCANCIARowChanged As DESCMERCANCIARowChangeEventHandler
        
        Public Event DESCMERCANCIARowDeleting As DESCMERCANCIARowChangeEventHandler
        
        Public Event DESCMERCANCIARowDeleted As DESCMERCANCIARowChangeEventHandler
        
    End Class
    
End Class
