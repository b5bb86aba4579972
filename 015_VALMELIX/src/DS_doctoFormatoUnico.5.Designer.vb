Partial Public Class DS_doctoFormatoUnico
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FORMATOUNICO_ARCHIVODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event FORMATOUNICO_ARCHIVORowChanged As FORMATOUNICO_ARCHIVORowChangeEventHandler
        
        Public Event FORMATOUNICO_ARCHIVORowDeleting As FORMATOUNICO_ARCHIVORowChangeEventHandler
        
        Public Event FORMATOUNICO_ARCHIVORowDeleted As FORMATOUNICO_ARCHIVORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFORMATOUNICO_ARCHIVORow(ByVal row As FORMATOUNICO_ARCHIVORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFORMATOUNICO_ARCHIVORow(ByVal parentFORMATOUNICORowByFORMATOUNICO_FORMATOUNICO_ARCHIVOS As FORMATOUNICORow, ByVal Ptda As String, ByVal Nid As String, ByVal Nombre As String) As FORMATOUNICO_ARCHIVORow
            Dim rowFORMATOUNICO_ARCHIVORow As FORMATOUNICO_ARCHIVORow = CType(Me.NewRow,FORMATOUNICO_ARCHIVORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ptda, Nid, Nombre}
            If (Not (parentFORMATOUNICORowByFORMATOUNICO_FORMATOUNICO_ARCHIVOS) Is Nothing) Then
                columnValuesArray(0) = parentFORMATOUNICORowByFORMATOUNICO_FORMATOUNICO_ARCHIVOS(0)
            End If
            rowFORMATOUNICO_ARCHIVORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFORMATOUNICO_ARCHIVORow)
            Return rowFORMATOUNICO_ARCHIVORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodigoPtda(ByVal Codigo As String, ByVal Ptda As String) As FORMATOUNICO_ARCHIVORow
            Return CType(Me.Rows.Find(New Object() {Codigo, Ptda}),FORMATOUNICO_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FORMATOUNICO_ARCHIVODataTable = CType(MyBase.Clone,FORMATOUNICO_ARCHIVODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FORMATOUNICO_ARCHIVODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPtda = MyBase.Columns("Ptda")
            Me.columnNid = MyBase.Columns("Nid")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPtda = New Global.System.Data.DataColumn("Ptda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtda)
            Me.columnNid = New Global.System.Data.DataColumn("Nid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNid)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnPtda}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnPtda.AllowDBNull = false
            Me.columnPtda.Caption = "PersonalPtda"
            Me.columnNid.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFORMATOUNICO_ARCHIVORow() As FORMATOUNICO_ARCHIVORow
            Return CType(Me.NewRow,FORMATOUNICO_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FORMATOUNICO_ARCHIVORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FORMATOUNICO_ARCHIVORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FORMATOUNICO_ARCHIVORowChangedEvent) Is Nothing) Then
                RaiseEvent FORMATOUNICO_ARCHIVORowChanged(Me, New FORMATOUNICO_ARCHIVORowChangeEvent(CType(e.Row,FORMATOUNICO_ARCHIVORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FORMATOUNICO_ARCHIVORowChangingEvent) Is Nothing) Then
                RaiseEvent FORMATOUNICO_ARCHIVORowChanging(Me, New FORMATOUNICO_ARCHIVORowChangeEvent(CType(e.Row,FORMATOUNICO_ARCHIVORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FORMATOUNICO_ARCHIVORowDeletedEvent) Is Nothing) Then
                RaiseEvent FORMATOUNICO_ARCHIVORowDeleted(Me, New FORMATOUNICO_ARCHIVORowChangeEvent(CType(e.Row,FORMATOUNICO_ARCHIVORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FORMATOUNICO_ARCHIVORowDeletingEvent) Is Nothing) Then
                RaiseEvent FORMATOUNICO_ARCHIVORowDeleting(Me, New FORMATOUNICO_ARCHIVORowChangeEvent(CType(e.Row,FORMATOUNICO_ARCHIVORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFORMATOUNICO_ARCHIVORow(ByVal row As FORMATOUNICO_ARCHIVORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_doctoFormatoUnico = New DS_doctoFormatoUnico()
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
            attribute2.FixedValue = "FORMATOUNICO_ARCHIVODataTable"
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
    Partial Public Class FORMATOUNICORow
        Inherits Global.System.Data.DataRow
        
        Private tableFORMATOUNICO As FORMATOUNICODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORMATOUNICO = CType(Me.Table,FORMATOUNICODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaDeCreacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.FechaDeCreacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaDeCreacion' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.FechaDeCreacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreDeUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreDeUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreDeUsuario' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreDeUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeSolicitud() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.TipoDeSolicitudColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDeSolicitud' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.TipoDeSolicitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoDeSolicitud() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreTipoDeSolicitudColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTipoDeSolicitud' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreTipoDeSolicitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeTramite() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.TipoDeTramiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDeTramite' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.TipoDeTramiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoDeTramite() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreTipoDeTramiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTipoDeTramite' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreTipoDeTramiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.TipoDeEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoDeEmpresa' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.TipoDeEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreTipoDeEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreTipoDeEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreTipoDeEmpresa' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreTipoDeEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaDeTrabajo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.AreaDeTrabajoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AreaDeTrabajo' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.AreaDeTrabajoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreAreaDeTrabajo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreAreaDeTrabajoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreAreaDeTrabajo' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreAreaDeTrabajoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadEntregada() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.CantidadEntregadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadEntregada' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.CantidadEntregadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NidEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidEmpresa' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NidEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreNidEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreNidEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreNidEmpresa' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreNidEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaDeEntrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.FechaDeEntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaDeEntrega' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.FechaDeEntregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaDeActualizacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.FechaDeActualizacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaDeActualizacion' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.FechaDeActualizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicioDeVigencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.FechaInicioDeVigenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicioDeVigencia' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.FechaInicioDeVigenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinDeVigencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.FechaFinDeVigenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinDeVigencia' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.FechaFinDeVigenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntregaCredencial() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.EntregaCredencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EntregaCredencial' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.EntregaCredencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.PatenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Patente' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.PatenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreAgenteAduanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreAgenteAduanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreAgenteAduanal' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreAgenteAduanalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreAreaEspecifica() As String
            Get
                Try 
                    Return CType(Me(Me.tableFORMATOUNICO.NombreAreaEspecificaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreAreaEspecifica' de la tabla 'FORMATOUNICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFORMATOUNICO.NombreAreaEspecificaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
