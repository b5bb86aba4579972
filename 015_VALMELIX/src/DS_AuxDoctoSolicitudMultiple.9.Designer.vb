Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLE_FRECUENTEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTipoManiobra = New Global.System.Data.DataColumn("TipoManiobra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoManiobra)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnPuertoDestino = New Global.System.Data.DataColumn("PuertoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoDestino)
            Me.columnNombrePuertoDestino = New Global.System.Data.DataColumn("NombrePuertoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePuertoDestino)
            Me.columnPuertoDescarga = New Global.System.Data.DataColumn("PuertoDescarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoDescarga)
            Me.columnNombrePuertoDescarga = New Global.System.Data.DataColumn("NombrePuertoDescarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePuertoDescarga)
            Me.columnBuque = New Global.System.Data.DataColumn("Buque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuque)
            Me.columnNombreBuque = New Global.System.Data.DataColumn("NombreBuque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreBuque)
            Me.columnPatente = New Global.System.Data.DataColumn("Patente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatente)
            Me.columnPedimento = New Global.System.Data.DataColumn("Pedimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedimento)
            Me.columnRegimen = New Global.System.Data.DataColumn("Regimen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimen)
            Me.columnBooking = New Global.System.Data.DataColumn("Booking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBooking)
            Me.columnVid = New Global.System.Data.DataColumn("Vid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVid)
            Me.columnConocimiento = New Global.System.Data.DataColumn("Conocimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConocimiento)
            Me.columnRegistro = New Global.System.Data.DataColumn("Registro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistro)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnRfc = New Global.System.Data.DataColumn("Rfc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfc)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCiudad = New Global.System.Data.DataColumn("Ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiudad)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnRecintoOrigen = New Global.System.Data.DataColumn("RecintoOrigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecintoOrigen)
            Me.columnNombreRecintoOrigen = New Global.System.Data.DataColumn("NombreRecintoOrigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreRecintoOrigen)
            Me.columnRecintoDestino = New Global.System.Data.DataColumn("RecintoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecintoDestino)
            Me.columnNombreRecintoDestino = New Global.System.Data.DataColumn("NombreRecintoDestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreRecintoDestino)
            Me.columnLineaTransportista = New Global.System.Data.DataColumn("LineaTransportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaTransportista)
            Me.columnChofer = New Global.System.Data.DataColumn("Chofer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChofer)
            Me.columnPlacas = New Global.System.Data.DataColumn("Placas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacas)
            Me.columnNoEconomico = New Global.System.Data.DataColumn("NoEconomico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoEconomico)
            Me.columnNoLicencia = New Global.System.Data.DataColumn("NoLicencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoLicencia)
            Me.columnDCEmpAduanal = New Global.System.Data.DataColumn("DCEmpAduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCEmpAduanal)
            Me.columnNombreEmpAduanal = New Global.System.Data.DataColumn("NombreEmpAduanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpAduanal)
            Me.columnRFCResponsable = New Global.System.Data.DataColumn("RFCResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCResponsable)
            Me.columnNombreResponsable = New Global.System.Data.DataColumn("NombreResponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreResponsable)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnEmbalaje = New Global.System.Data.DataColumn("Embalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmbalaje)
            Me.columnDescEmbalaje = New Global.System.Data.DataColumn("DescEmbalaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescEmbalaje)
            Me.columnMarcas = New Global.System.Data.DataColumn("Marcas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcas)
            Me.columnDescMercancia = New Global.System.Data.DataColumn("DescMercancia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescMercancia)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnImo = New Global.System.Data.DataColumn("Imo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImo)
            Me.columnVoluminoso = New Global.System.Data.DataColumn("Voluminoso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoluminoso)
            Me.columnUn = New Global.System.Data.DataColumn("Un", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSOLMULTIPLE_FRECUENTERow() As SOLMULTIPLE_FRECUENTERow
            Return CType(Me.NewRow,SOLMULTIPLE_FRECUENTERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOLMULTIPLE_FRECUENTERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOLMULTIPLE_FRECUENTERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SOLMULTIPLE_FRECUENTERowChangedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLE_FRECUENTERowChanged(Me, New SOLMULTIPLE_FRECUENTERowChangeEvent(CType(e.Row,SOLMULTIPLE_FRECUENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SOLMULTIPLE_FRECUENTERowChangingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLE_FRECUENTERowChanging(Me, New SOLMULTIPLE_FRECUENTERowChangeEvent(CType(e.Row,SOLMULTIPLE_FRECUENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SOLMULTIPLE_FRECUENTERowDeletedEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLE_FRECUENTERowDeleted(Me, New SOLMULTIPLE_FRECUENTERowChangeEvent(CType(e.Row,SOLMULTIPLE_FRECUENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SOLMULTIPLE_FRECUENTERowDeletingEvent) Is Nothing) Then
                RaiseEvent SOLMULTIPLE_FRECUENTERowDeleting(Me, New SOLMULTIPLE_FRECUENTERowChangeEvent(CType(e.Row,SOLMULTIPLE_FRECUENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSOLMULTIPLE_FRECUENTERow(ByVal row As SOLMULTIPLE_FRECUENTERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_AuxDoctoSolicitudMultiple = New DS_AuxDoctoSolicitudMultiple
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
            attribute2.FixedValue = "SOLMULTIPLE_FRECUENTEDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOLMULTIPLECONTENEDORRow
        Inherits Global.System.Data.DataRow

        Private tableSOLMULTIPLECONTENEDOR As SOLMULTIPLECONTENEDORDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLECONTENEDOR = CType(Me.Table, SOLMULTIPLECONTENEDORDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidPadre() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.NidPadreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidPadre' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.NidPadreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.PtdaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.PtdaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num_Cont() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.Num_ContColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Num_Cont' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.Num_ContColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trafico() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.TraficoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Trafico' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.TraficoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sello() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.SelloColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sello' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.SelloColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tara() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.TaraColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tara' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.TaraColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capacidad() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.CapacidadColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Capacidad' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.CapacidadColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.EstadoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.EstadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoM3() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.TipoM3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoM3' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.TipoM3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try
                    Return CType(Me(Me.tableSOLMULTIPLECONTENEDOR.PesoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SOLMULTIPLECONTENEDOR' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSOLMULTIPLECONTENEDOR.PesoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidPadreNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.NidPadreColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidPadreNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.NidPadreColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.PtdaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.PtdaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum_ContNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.Num_ContColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum_ContNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.Num_ContColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTraficoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.TraficoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTraficoNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.TraficoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.SelloColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.SelloColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaraNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.TaraColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaraNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.TaraColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapacidadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.CapacidadColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapacidadNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.CapacidadColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.EstadoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.EstadoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoM3Null() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.TipoM3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoM3Null()
            Me(Me.tableSOLMULTIPLECONTENEDOR.TipoM3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECONTENEDOR.PesoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSOLMULTIPLECONTENEDOR.PesoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SOLMULTIPLEVEHICULORow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLEVEHICULO As SOLMULTIPLEVEHICULODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLEVEHICULO = CType(Me.Table,SOLMULTIPLEVEHICULODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidPadre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO.NidPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidPadre' de la tabla 'SOLMULTIPLEVEHICULO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO.NidPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO.PtdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'SOLMULTIPLEVEHICULO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO.PtdaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
