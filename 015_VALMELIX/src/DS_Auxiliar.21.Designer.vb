Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ACTAPLANEACIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddACTAPLANEACIONRow(ByVal VID As String, ByVal BUQUE As String, ByVal CONSIGNATARIA As String, ByVal AGENTE_ADUANAL As String, ByVal MANIOBRISTA As String, ByVal CLIENTE As String, ByVal MUELLE_PROPUESTO As String, ByVal PROD_IMPOEXPO As String, ByVal PORC_CAMIONES As String, ByVal PORC_FFCC As String, ByVal TONS_IMPO As String, ByVal TONS_EXPO As String, ByVal CONT_IMPO As String, ByVal CONT_EXPO As String, ByVal PROD_MINIMA As String, ByVal IMPO_LLENO_20 As String, ByVal IMPO_LLENO_40 As String, ByVal IMPO_VACIO_20 As String, ByVal IMPO_VACIO_40 As String, ByVal EXPO_LLENO_20 As String, ByVal EXPO_LLENO_40 As String, ByVal EXPO_VACIO_20 As String, ByVal EXPO_VACIO_40 As String, ByVal TRANS_LLENO_20 As String, ByVal TRANS_LLENO_40 As String, ByVal TRANS_VACIO_20 As String, ByVal TRANS_VACIO_40 As String, ByVal GANCHOS_IMPO As String, ByVal GANCHOS_EXPO As String, ByVal TERMINO_FIO As String, ByVal TERMINO_LINEA As String, ByVal EQUIPO_UTILIZAR As String, ByVal FEC_TENTA_INI_OP As String, ByVal FEC_TENTA_FIN_OP As String, ByVal TIEMPO_OP As String, ByVal TIEMPO_CIERRE_EXPO As String, ByVal TIEMPO_TENTA_ZARPE As String, ByVal OBSERVACIONES As String, ByVal FIRMA_API_OPERACIONES As String, ByVal FIRMA_RECINTO_FISCALIZADO As String, ByVal FIRMA_AGENCIA_NAVIERA As String, ByVal FIRMA_MANIOBRISTAS As String, ByVal FIRMA_AGENTES_ADUANALES As String, ByVal FEC_ELABORACION As String, ByVal PASAJEROS As String) As ACTAPLANEACIONRow
            Dim ACTAPLANEACIONRowObject As ACTAPLANEACIONRow = CType(Me.NewRow,ACTAPLANEACIONRow)
            Dim columnValuesArray() As Object = New Object() {VID, BUQUE, CONSIGNATARIA, AGENTE_ADUANAL, MANIOBRISTA, CLIENTE, MUELLE_PROPUESTO, PROD_IMPOEXPO, PORC_CAMIONES, PORC_FFCC, TONS_IMPO, TONS_EXPO, CONT_IMPO, CONT_EXPO, PROD_MINIMA, IMPO_LLENO_20, IMPO_LLENO_40, IMPO_VACIO_20, IMPO_VACIO_40, EXPO_LLENO_20, EXPO_LLENO_40, EXPO_VACIO_20, EXPO_VACIO_40, TRANS_LLENO_20, TRANS_LLENO_40, TRANS_VACIO_20, TRANS_VACIO_40, GANCHOS_IMPO, GANCHOS_EXPO, TERMINO_FIO, TERMINO_LINEA, EQUIPO_UTILIZAR, FEC_TENTA_INI_OP, FEC_TENTA_FIN_OP, TIEMPO_OP, TIEMPO_CIERRE_EXPO, TIEMPO_TENTA_ZARPE, OBSERVACIONES, FIRMA_API_OPERACIONES, FIRMA_RECINTO_FISCALIZADO, FIRMA_AGENCIA_NAVIERA, FIRMA_MANIOBRISTAS, FIRMA_AGENTES_ADUANALES, FEC_ELABORACION, PASAJEROS}
            ACTAPLANEACIONRowObject.ItemArray = columnValuesArray
            Me.Rows.Add(ACTAPLANEACIONRowObject)
            Return ACTAPLANEACIONRowObject
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ACTAPLANEACIONDataTable = CType(MyBase.Clone,ACTAPLANEACIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ACTAPLANEACIONDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVID = MyBase.Columns("VID")
            Me.columnBUQUE = MyBase.Columns("BUQUE")
            Me.columnCONSIGNATARIA = MyBase.Columns("CONSIGNATARIA")
            Me.columnAGENTE_ADUANAL = MyBase.Columns("AGENTE_ADUANAL")
            Me.columnMANIOBRISTA = MyBase.Columns("MANIOBRISTA")
            Me.columnCLIENTE = MyBase.Columns("CLIENTE")
            Me.columnMUELLE_PROPUESTO = MyBase.Columns("MUELLE_PROPUESTO")
            Me.columnPROD_IMPOEXPO = MyBase.Columns("PROD_IMPOEXPO")
            Me.columnPORC_CAMIONES = MyBase.Columns("PORC_CAMIONES")
            Me.columnPORC_FFCC = MyBase.Columns("PORC_FFCC")
            Me.columnTONS_IMPO = MyBase.Columns("TONS_IMPO")
            Me.columnTONS_EXPO = MyBase.Columns("TONS_EXPO")
            Me.columnCONT_IMPO = MyBase.Columns("CONT_IMPO")
            Me.columnCONT_EXPO = MyBase.Columns("CONT_EXPO")
            Me.columnPROD_MINIMA = MyBase.Columns("PROD_MINIMA")
            Me.columnIMPO_LLENO_20 = MyBase.Columns("IMPO_LLENO_20")
            Me.columnIMPO_LLENO_40 = MyBase.Columns("IMPO_LLENO_40")
            Me.columnIMPO_VACIO_20 = MyBase.Columns("IMPO_VACIO_20")
            Me.columnIMPO_VACIO_40 = MyBase.Columns("IMPO_VACIO_40")
            Me.columnEXPO_LLENO_20 = MyBase.Columns("EXPO_LLENO_20")
            Me.columnEXPO_LLENO_40 = MyBase.Columns("EXPO_LLENO_40")
            Me.columnEXPO_VACIO_20 = MyBase.Columns("EXPO_VACIO_20")
            Me.columnEXPO_VACIO_40 = MyBase.Columns("EXPO_VACIO_40")
            Me.columnTRANS_LLENO_20 = MyBase.Columns("TRANS_LLENO_20")
            Me.columnTRANS_LLENO_40 = MyBase.Columns("TRANS_LLENO_40")
            Me.columnTRANS_VACIO_20 = MyBase.Columns("TRANS_VACIO_20")
            Me.columnTRANS_VACIO_40 = MyBase.Columns("TRANS_VACIO_40")
            Me.columnGANCHOS_IMPO = MyBase.Columns("GANCHOS_IMPO")
            Me.columnGANCHOS_EXPO = MyBase.Columns("GANCHOS_EXPO")
            Me.columnTERMINO_FIO = MyBase.Columns("TERMINO_FIO")
            Me.columnTERMINO_LINEA = MyBase.Columns("TERMINO_LINEA")
            Me.columnEQUIPO_UTILIZAR = MyBase.Columns("EQUIPO_UTILIZAR")
            Me.columnFEC_TENTA_INI_OP = MyBase.Columns("FEC_TENTA_INI_OP")
            Me.columnFEC_TENTA_FIN_OP = MyBase.Columns("FEC_TENTA_FIN_OP")
            Me.columnTIEMPO_OP = MyBase.Columns("TIEMPO_OP")
            Me.columnTIEMPO_CIERRE_EXPO = MyBase.Columns("TIEMPO_CIERRE_EXPO")
            Me.columnTIEMPO_TENTA_ZARPE = MyBase.Columns("TIEMPO_TENTA_ZARPE")
            Me.columnOBSERVACIONES = MyBase.Columns("OBSERVACIONES")
            Me.columnFIRMA_API_OPERACIONES = MyBase.Columns("FIRMA_API_OPERACIONES")
            Me.columnFIRMA_RECINTO_FISCALIZADO = MyBase.Columns("FIRMA_RECINTO_FISCALIZADO")
            Me.columnFIRMA_AGENCIA_NAVIERA = MyBase.Columns("FIRMA_AGENCIA_NAVIERA")
            Me.columnFIRMA_MANIOBRISTAS = MyBase.Columns("FIRMA_MANIOBRISTAS")
            Me.columnFIRMA_AGENTES_ADUANALES = MyBase.Columns("FIRMA_AGENTES_ADUANALES")
            Me.columnFEC_ELABORACION = MyBase.Columns("FEC_ELABORACION")
            Me.columnPASAJEROS = MyBase.Columns("PASAJEROS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnBUQUE = New Global.System.Data.DataColumn("BUQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUQUE)
            Me.columnCONSIGNATARIA = New Global.System.Data.DataColumn("CONSIGNATARIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONSIGNATARIA)
            Me.columnAGENTE_ADUANAL = New Global.System.Data.DataColumn("AGENTE_ADUANAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGENTE_ADUANAL)
            Me.columnMANIOBRISTA = New Global.System.Data.DataColumn("MANIOBRISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANIOBRISTA)
            Me.columnCLIENTE = New Global.System.Data.DataColumn("CLIENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENTE)
            Me.columnMUELLE_PROPUESTO = New Global.System.Data.DataColumn("MUELLE_PROPUESTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUELLE_PROPUESTO)
            Me.columnPROD_IMPOEXPO = New Global.System.Data.DataColumn("PROD_IMPOEXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROD_IMPOEXPO)
            Me.columnPORC_CAMIONES = New Global.System.Data.DataColumn("PORC_CAMIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORC_CAMIONES)
            Me.columnPORC_FFCC = New Global.System.Data.DataColumn("PORC_FFCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORC_FFCC)
            Me.columnTONS_IMPO = New Global.System.Data.DataColumn("TONS_IMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONS_IMPO)
            Me.columnTONS_EXPO = New Global.System.Data.DataColumn("TONS_EXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTONS_EXPO)
            Me.columnCONT_IMPO = New Global.System.Data.DataColumn("CONT_IMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_IMPO)
            Me.columnCONT_EXPO = New Global.System.Data.DataColumn("CONT_EXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_EXPO)
            Me.columnPROD_MINIMA = New Global.System.Data.DataColumn("PROD_MINIMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROD_MINIMA)
            Me.columnIMPO_LLENO_20 = New Global.System.Data.DataColumn("IMPO_LLENO_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_LLENO_20)
            Me.columnIMPO_LLENO_40 = New Global.System.Data.DataColumn("IMPO_LLENO_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_LLENO_40)
            Me.columnIMPO_VACIO_20 = New Global.System.Data.DataColumn("IMPO_VACIO_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_VACIO_20)
            Me.columnIMPO_VACIO_40 = New Global.System.Data.DataColumn("IMPO_VACIO_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPO_VACIO_40)
            Me.columnEXPO_LLENO_20 = New Global.System.Data.DataColumn("EXPO_LLENO_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPO_LLENO_20)
            Me.columnEXPO_LLENO_40 = New Global.System.Data.DataColumn("EXPO_LLENO_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPO_LLENO_40)
            Me.columnEXPO_VACIO_20 = New Global.System.Data.DataColumn("EXPO_VACIO_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPO_VACIO_20)
            Me.columnEXPO_VACIO_40 = New Global.System.Data.DataColumn("EXPO_VACIO_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPO_VACIO_40)
            Me.columnTRANS_LLENO_20 = New Global.System.Data.DataColumn("TRANS_LLENO_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANS_LLENO_20)
            Me.columnTRANS_LLENO_40 = New Global.System.Data.DataColumn("TRANS_LLENO_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANS_LLENO_40)
            Me.columnTRANS_VACIO_20 = New Global.System.Data.DataColumn("TRANS_VACIO_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANS_VACIO_20)
            Me.columnTRANS_VACIO_40 = New Global.System.Data.DataColumn("TRANS_VACIO_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANS_VACIO_40)
            Me.columnGANCHOS_IMPO = New Global.System.Data.DataColumn("GANCHOS_IMPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGANCHOS_IMPO)
            Me.columnGANCHOS_EXPO = New Global.System.Data.DataColumn("GANCHOS_EXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGANCHOS_EXPO)
            Me.columnTERMINO_FIO = New Global.System.Data.DataColumn("TERMINO_FIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMINO_FIO)
            Me.columnTERMINO_LINEA = New Global.System.Data.DataColumn("TERMINO_LINEA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMINO_LINEA)
            Me.columnEQUIPO_UTILIZAR = New Global.System.Data.DataColumn("EQUIPO_UTILIZAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQUIPO_UTILIZAR)
            Me.columnFEC_TENTA_INI_OP = New Global.System.Data.DataColumn("FEC_TENTA_INI_OP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_TENTA_INI_OP)
            Me.columnFEC_TENTA_FIN_OP = New Global.System.Data.DataColumn("FEC_TENTA_FIN_OP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_TENTA_FIN_OP)
            Me.columnTIEMPO_OP = New Global.System.Data.DataColumn("TIEMPO_OP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEMPO_OP)
            Me.columnTIEMPO_CIERRE_EXPO = New Global.System.Data.DataColumn("TIEMPO_CIERRE_EXPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEMPO_CIERRE_EXPO)
            Me.columnTIEMPO_TENTA_ZARPE = New Global.System.Data.DataColumn("TIEMPO_TENTA_ZARPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIEMPO_TENTA_ZARPE)
            Me.columnOBSERVACIONES = New Global.System.Data.DataColumn("OBSERVACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVACIONES)
            Me.columnFIRMA_API_OPERACIONES = New Global.System.Data.DataColumn("FIRMA_API_OPERACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_API_OPERACIONES)
            Me.columnFIRMA_RECINTO_FISCALIZADO = New Global.System.Data.DataColumn("FIRMA_RECINTO_FISCALIZADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_RECINTO_FISCALIZADO)
            Me.columnFIRMA_AGENCIA_NAVIERA = New Global.System.Data.DataColumn("FIRMA_AGENCIA_NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_AGENCIA_NAVIERA)
            Me.columnFIRMA_MANIOBRISTAS = New Global.System.Data.DataColumn("FIRMA_MANIOBRISTAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_MANIOBRISTAS)
            Me.columnFIRMA_AGENTES_ADUANALES = New Global.System.Data.DataColumn("FIRMA_AGENTES_ADUANALES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_AGENTES_ADUANALES)
            Me.columnFEC_ELABORACION = New Global.System.Data.DataColumn("FEC_ELABORACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_ELABORACION)
            Me.columnPASAJEROS = New Global.System.Data.DataColumn("PASAJEROS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASAJEROS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVID}, false))
            Me.columnVID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewACTAPLANEACIONRow() As ACTAPLANEACIONRow
            Return CType(Me.NewRow,ACTAPLANEACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ACTAPLANEACIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ACTAPLANEACIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ACTAPLANEACIONRowChangedEvent) Is Nothing) Then
                RaiseEvent ACTAPLANEACIONRowChanged(Me, New ACTAPLANEACIONRowChangeEvent(CType(e.Row,ACTAPLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ACTAPLANEACIONRowChangingEvent) Is Nothing) Then
                RaiseEvent ACTAPLANEACIONRowChanging(Me, New ACTAPLANEACIONRowChangeEvent(CType(e.Row,ACTAPLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ACTAPLANEACIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent ACTAPLANEACIONRowDeleted(Me, New ACTAPLANEACIONRowChangeEvent(CType(e.Row,ACTAPLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ACTAPLANEACIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent ACTAPLANEACIONRowDeleting(Me, New ACTAPLANEACIONRowChangeEvent(CType(e.Row,ACTAPLANEACIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveACTAPLANEACIONRow(ByVal row As ACTAPLANEACIONRow)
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
            attribute2.FixedValue = "ACTAPLANEACIONDataTable"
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
    Partial Public Class ACTAPLANEACION_CARGADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnMANIOBRA As Global.System.Data.DataColumn
        
        Private columnPUERTO As Global.System.Data.DataColumn
        
        Private columnMANIOBRISTA As Global.System.Data.DataColumn
        
        Private columnPRODUCTO As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnEMBALAJE As Global.System.Data.DataColumn
        
        Private columnTONELADAS As Global.System.Data.DataColumn
        
        Private columnAREA_ASIGNADA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ACTAPLANEACION_CARGA"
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
        Public ReadOnly Property MANIOBRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANIOBRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUERTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUERTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MANIOBRISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANIOBRISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRODUCTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMBALAJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBALAJE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TONELADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTONELADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AREA_ASIGNADAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAREA_ASIGNADA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ACTAPLANEACION_CARGARow
            Get
                Return CType(Me.Rows(index),ACTAPLANEACION_CARGARow)
            End Get
        End Property
        
        Public Event ACTAPLANEACION_CARGARowChanging As ACTAPLANEACION_CARGARowChangeEventHandler
        
    End Class
    
End Class
