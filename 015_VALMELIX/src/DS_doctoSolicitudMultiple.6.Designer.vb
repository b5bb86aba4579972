Partial Public Class DS_doctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RECTIFICACIONESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RECTIFICACIONESRowDeletedEvent) Is Nothing) Then
                RaiseEvent RECTIFICACIONESRowDeleted(Me, New RECTIFICACIONESRowChangeEvent(CType(e.Row,RECTIFICACIONESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RECTIFICACIONESRowDeletingEvent) Is Nothing) Then
                RaiseEvent RECTIFICACIONESRowDeleting(Me, New RECTIFICACIONESRowChangeEvent(CType(e.Row,RECTIFICACIONESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRECTIFICACIONESRow(ByVal row As RECTIFICACIONESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_doctoSolicitudMultiple = New DS_doctoSolicitudMultiple()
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
            attribute2.FixedValue = "RECTIFICACIONESDataTable"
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
    Partial Public Class SOLMULTIPLERow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLE As SOLMULTIPLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLE = CType(Me.Table,SOLMULTIPLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechacreacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.fechacreacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCreacion' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.fechacreacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombreUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreUsuario' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombreUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoManiobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.TipoManiobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoManiobra' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.TipoManiobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Articulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.ArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Articulo' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.ArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaSolicitud() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.FechaSolicitudColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaSolicitud' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.FechaSolicitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioEntrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.FolioEntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioEntrada' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.FolioEntradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaEntrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.FechaEntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaEntrada' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.FechaEntradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.PuertoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoDestino' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.PuertoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombrePuertoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombrePuertoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombrePuertoDestino' de la tabla 'SOLMULTIPLE' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombrePuertoDestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoDescarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.PuertoDescargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoDescarga' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.PuertoDescargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombrePuertoDescarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombrePuertoDescargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombrePuertoDescarga' de la tabla 'SOLMULTIPLE' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombrePuertoDescargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buque() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.BuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Buque' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.BuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreBuque() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombreBuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreBuque' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombreBuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.PatenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Patente' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.PatenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rectificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RectificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Rectificado' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RectificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaRectificacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.FechaRectificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaRectificacion' de la tabla 'SOLMULTIPLE' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.FechaRectificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioProgramacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.FolioProgramacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioProgramacion' de la tabla 'SOLMULTIPLE' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.FolioProgramacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaProgramacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.FechaProgramacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaProgramacion' de la tabla 'SOLMULTIPLE' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.FechaProgramacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.PedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pedimento' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.PedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Regimen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RegimenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Regimen' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RegimenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.FEtaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEta' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.FEtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Booking() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.BookingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Booking' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.BookingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.VidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vid' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.VidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.ConocimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Conocimiento' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registro() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Registro' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rfc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RfcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Rfc' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.CiudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ciudad' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.CiudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CP' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecintoOrigen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RecintoOrigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecintoOrigen' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RecintoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreRecintoOrigen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.NombreRecintoOrigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreRecintoOrigen' de la tabla 'SOLMULTIPLE' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.NombreRecintoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecintoDestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLE.RecintoDestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecintoDestino' de la tabla 'SOLMULTIPLE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLE.RecintoDestinoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
