Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DS_docfirma
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DATOS_VEHICULODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDATOS_DELVEHICULO = New Global.System.Data.DataColumn("DATOS DELVEHICULO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATOS_DELVEHICULO)
            Me.columnLINEA_TRANSPORTISTA = New Global.System.Data.DataColumn("LINEA TRANSPORTISTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA_TRANSPORTISTA)
            Me.columnNOMBRE_DELCHOFER = New Global.System.Data.DataColumn("NOMBRE DELCHOFER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_DELCHOFER)
            Me.columnPLACAS = New Global.System.Data.DataColumn("PLACAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLACAS)
            Me.columnNO_ECONOMICO = New Global.System.Data.DataColumn("NO ECONOMICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_ECONOMICO)
            Me.columnNO_LICENCIA = New Global.System.Data.DataColumn("NO LICENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_LICENCIA)
            Me.columnFOLIO_DE_INGRESO = New Global.System.Data.DataColumn("FOLIO DE INGRESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "FOLIO_DE_INGRESO")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "FOLIO_DE_INGRESOColumn")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFOLIO_DE_INGRESO")
            Me.columnFOLIO_DE_INGRESO.ExtendedProperties.Add("Generator_UserColumnName", "FOLIO DE INGRESO")
            MyBase.Columns.Add(Me.columnFOLIO_DE_INGRESO)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDATOS_VEHICULORow() As DATOS_VEHICULORow
            Return CType(Me.NewRow,DATOS_VEHICULORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DATOS_VEHICULORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DATOS_VEHICULORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DATOS_VEHICULORowChanged(Me, New DATOS_VEHICULORowChangeEvent(CType(e.Row,DATOS_VEHICULORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DATOS_VEHICULORowChanging(Me, New DATOS_VEHICULORowChangeEvent(CType(e.Row,DATOS_VEHICULORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DATOS_VEHICULORowDeleted(Me, New DATOS_VEHICULORowChangeEvent(CType(e.Row,DATOS_VEHICULORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DATOS_VEHICULORowDeleting(Me, New DATOS_VEHICULORowChangeEvent(CType(e.Row,DATOS_VEHICULORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDATOS_VEHICULORow(ByVal row As DATOS_VEHICULORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_docfirma = New DS_docfirma()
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
            attribute2.FixedValue = "DATOS_VEHICULODataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ENCABEZADORow
        Inherits Global.System.Data.DataRow
        
        Private tableENCABEZADO As ENCABEZADODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENCABEZADO = CType(Me.Table,ENCABEZADODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA_TRAMITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.FECHA_TRAMITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHA_TRAMITE' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.FECHA_TRAMITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPRESA_SOLICITANTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.EMPRESA_SOLICITANTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPRESA_SOLICITANTE' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.EMPRESA_SOLICITANTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECITO_DESTINATARIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.RECITO_DESTINATARIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECITO_DESTINATARIO' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.RECITO_DESTINATARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGIMEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.REGIMENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGIMEN' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.REGIMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO_DE__INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO_DE_ INGRESO' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPROMISO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.COMPROMISOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPROMISO' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.COMPROMISOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PEDIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.PEDIMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEDIMENTO' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.PEDIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO_TOTAL_DE_MERCANCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.PESO_TOTAL_DE_MERCANCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PESO_TOTAL_DE_MERCANCIA' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.PESO_TOTAL_DE_MERCANCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMACEN_ASIGNADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.ALMACEN_ASIGNADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALMACEN_ASIGNADO' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.ALMACEN_ASIGNADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.TRAMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRAMO' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.TRAMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FILA() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.FILAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILA' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.FILAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLUMNA() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.COLUMNAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLUMNA' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.COLUMNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIVEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.NIVELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIVEL' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.NIVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLAUSULAS_DE_LA_SOLICITUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.CLAUSULAS_DE_LA_SOLICITUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLAUSULAS_DE_LA_SOLICITUD' in table 'ENCABEZADO' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.CLAUSULAS_DE_LA_SOLICITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALIDAD_REVISION() As String
            Get
                Try 
                    Return CType(Me(Me.tableENCABEZADO.CALIDAD_REVISIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALIDAD_REVISION' in table 'ENCABEZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENCABEZADO.CALIDAD_REVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHA_TRAMITENull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.FECHA_TRAMITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHA_TRAMITENull()
            Me(Me.tableENCABEZADO.FECHA_TRAMITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMPRESA_SOLICITANTENull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.EMPRESA_SOLICITANTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMPRESA_SOLICITANTENull()
            Me(Me.tableENCABEZADO.EMPRESA_SOLICITANTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECITO_DESTINATARIONull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.RECITO_DESTINATARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECITO_DESTINATARIONull()
            Me(Me.tableENCABEZADO.RECITO_DESTINATARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGIMENNull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.REGIMENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGIMENNull()
            Me(Me.tableENCABEZADO.REGIMENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFOLIO_DE__INGRESONull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFOLIO_DE__INGRESONull()
            Me(Me.tableENCABEZADO.FOLIO_DE__INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPROMISONull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.COMPROMISOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPROMISONull()
            Me(Me.tableENCABEZADO.COMPROMISOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPEDIMENTONull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.PEDIMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPEDIMENTONull()
            Me(Me.tableENCABEZADO.PEDIMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESO_TOTAL_DE_MERCANCIANull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.PESO_TOTAL_DE_MERCANCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESO_TOTAL_DE_MERCANCIANull()
            Me(Me.tableENCABEZADO.PESO_TOTAL_DE_MERCANCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMACEN_ASIGNADONull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.ALMACEN_ASIGNADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMACEN_ASIGNADONull()
            Me(Me.tableENCABEZADO.ALMACEN_ASIGNADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRAMONull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.TRAMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRAMONull()
            Me(Me.tableENCABEZADO.TRAMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFILANull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.FILAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFILANull()
            Me(Me.tableENCABEZADO.FILAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLUMNANull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.COLUMNAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLUMNANull()
            Me(Me.tableENCABEZADO.COLUMNAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIVELNull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.NIVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIVELNull()
            Me(Me.tableENCABEZADO.NIVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLAUSULAS_DE_LA_SOLICITUDNull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.CLAUSULAS_DE_LA_SOLICITUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLAUSULAS_DE_LA_SOLICITUDNull()
            Me(Me.tableENCABEZADO.CLAUSULAS_DE_LA_SOLICITUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALIDAD_REVISIONNull() As Boolean
            Return Me.IsNull(Me.tableENCABEZADO.CALIDAD_REVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALIDAD_REVISIONNull()
            Me(Me.tableENCABEZADO.CALIDAD_REVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDETALLERows() As DETALLERow()
            If (Me.Table.ChildRelations("ENCABEZADO_DETALLE") Is Nothing) Then
                Return New DETALLERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ENCABEZADO_DETALLE")),DETALLERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetIMPORTADOR_EXPORTADORRows() As IMPORTADOR_EXPORTADORRow()
            If (Me.Table.ChildRelations("ENCABEZADO_IMPORTADOR EXPORTADOR") Is Nothing) Then
                Return New IMPORTADOR_EXPORTADORRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ENCABEZADO_IMPORTADOR EXPORTADOR")),IMPORTADOR_EXPORTADORRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRASLADOSRows() As TRASLADOSRow()
            If (Me.Table.ChildRelations("ENCABEZADO_TRASLADOS") Is Nothing) Then
                Return New TRASLADOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ENCABEZADO_TRASLADOS")),TRASLADOSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAGENTE_ADUANALRows() As AGENTE_ADUANALRow()
            If (Me.Table.ChildRelations("ENCABEZADO_AGENTE ADUANAL") Is Nothing) Then
                Return New AGENTE_ADUANALRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ENCABEZADO_AGENTE ADUANAL")),AGENTE_ADUANALRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAUTORIZACION_RECINTORows() As AUTORIZACION_RECINTORow()
            If (Me.Table.ChildRelations("ENCABEZADO_AUTORIZACION RECINTO") Is Nothing) Then
                Return New AUTORIZACION_RECINTORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ENCABEZADO_AUTORIZACION RECINTO")),AUTORIZACION_RECINTORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDATOS_VEHICULORows() As DATOS_VEHICULORow()
            If (Me.Table.ChildRelations("ENCABEZADO_DATOS VEHICULO") Is Nothing) Then
                Return New DATOS_VEHICULORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ENCABEZADO_DATOS VEHICULO")),DATOS_VEHICULORow())
            End If
        End Function
    End Class
    
End Class
