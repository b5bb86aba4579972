Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAVIERACSALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Auxiliar = New DS_Auxiliar()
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
            attribute2.FixedValue = "NAVIERACSALDataTable"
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
    Public Class INCIDENCIASRow
        Inherits Global.System.Data.DataRow
        
        Private tableINCIDENCIAS As INCIDENCIASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCIDENCIAS = CType(Me.Table,INCIDENCIASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCIDENCIAS.FECHAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA' de la tabla 'INCIDENCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCIDENCIAS.FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USUARIO() As String
            Get
                If Me.IsUSUARIONull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableINCIDENCIAS.USUARIOColumn),String)
                End If
            End Get
            Set
                Me(Me.tableINCIDENCIAS.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCIDENCIAS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'INCIDENCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCIDENCIAS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMISOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCIDENCIAS.EMISORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMISOR' de la tabla 'INCIDENCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCIDENCIAS.EMISORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHANull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.FECHAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHANull()
            Me(Me.tableINCIDENCIAS.FECHAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSUARIONull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.USUARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSUARIONull()
            Me(Me.tableINCIDENCIAS.USUARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableINCIDENCIAS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMISORNull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.EMISORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMISORNull()
            Me(Me.tableINCIDENCIAS.EMISORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EDO_SALDORow
        Inherits Global.System.Data.DataRow
        
        Private tableEDO_SALDO As EDO_SALDODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEDO_SALDO = CType(Me.Table,EDO_SALDODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_edoCuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.id_edoCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_edoCuenta' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.id_edoCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_calculo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.fecha_calculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_calculo' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.fecha_calculoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_maniobra' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.tipo_maniobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.subtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subtotal' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.subtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iva' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.totalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'total' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliente_facturar() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.cliente_facturarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliente_facturar' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.cliente_facturarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rfc_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.rfc_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rfc_cliente' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.rfc_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_SALDO.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'EDO_SALDO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_SALDO.observacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_edoCuentaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.id_edoCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_edoCuentaNull()
            Me(Me.tableEDO_SALDO.id_edoCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_calculoNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.fecha_calculoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_calculoNull()
            Me(Me.tableEDO_SALDO.fecha_calculoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableEDO_SALDO.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubtotalNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.subtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubtotalNull()
            Me(Me.tableEDO_SALDO.subtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivaNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivaNull()
            Me(Me.tableEDO_SALDO.ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableEDO_SALDO.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscliente_facturarNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.cliente_facturarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcliente_facturarNull()
            Me(Me.tableEDO_SALDO.cliente_facturarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrfc_clienteNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.rfc_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrfc_clienteNull()
            Me(Me.tableEDO_SALDO.rfc_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tableEDO_SALDO.observacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobservacionesNull()
            Me(Me.tableEDO_SALDO.observacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEDO_MERCANCIARows() As EDO_MERCANCIARow()
            If (Me.Table.ChildRelations("FK_EDO_SALDO_EDO_MERCANCIA") Is Nothing) Then
                Return New EDO_MERCANCIARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EDO_SALDO_EDO_MERCANCIA")),EDO_MERCANCIARow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EDO_MERCANCIARow
        Inherits Global.System.Data.DataRow
        
        Private tableEDO_MERCANCIA As EDO_MERCANCIADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEDO_MERCANCIA = CType(Me.Table,EDO_MERCANCIADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_edoCuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.id_edoCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_edoCuenta' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.id_edoCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.vidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.vidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vid_exportacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.vid_exportacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid_exportacion' de la tabla 'EDO_MERCANCIA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.vid_exportacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'buque' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre_buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.nombre_buqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre_buque' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.nombre_buqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property puerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.puertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'puerto' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.puertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.id_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_mcia' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.id_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property naviera() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.navieraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'naviera' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.navieraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ag_aduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.ag_aduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ag_aduanal' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.ag_aduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_zarpe() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.f_zarpeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'f_zarpe' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.f_zarpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h_zarpe() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.h_zarpeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'h_zarpe' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.h_zarpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.f_entregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'f_entrega' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.f_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h_entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.h_entregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'h_entrega' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.h_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDO_MERCANCIA.marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'marca' de la tabla 'EDO_MERCANCIA' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableEDO_MERCANCIA.marcaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
