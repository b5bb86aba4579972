Option Strict Off
Option Explicit On

Partial Public Class DS_doctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBO_NAVIERADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event AVISOARRIBO_NAVIERARowChanged As AVISOARRIBO_NAVIERARowChangeEventHandler
        
        Public Event AVISOARRIBO_NAVIERARowDeleting As AVISOARRIBO_NAVIERARowChangeEventHandler
        
        Public Event AVISOARRIBO_NAVIERARowDeleted As AVISOARRIBO_NAVIERARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAVISOARRIBO_NAVIERARow(ByVal row As AVISOARRIBO_NAVIERARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAVISOARRIBO_NAVIERARow(ByVal parentAVISOARRIBORowByFK_AVISOARRIBO_AVISOARRIBO_NAVIERA As AVISOARRIBORow, ByVal IDNAVIERA As String, ByVal NAVIERA As String) As AVISOARRIBO_NAVIERARow
            Dim rowAVISOARRIBO_NAVIERARow As AVISOARRIBO_NAVIERARow = CType(Me.NewRow,AVISOARRIBO_NAVIERARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDNAVIERA, NAVIERA}
            If (Not (parentAVISOARRIBORowByFK_AVISOARRIBO_AVISOARRIBO_NAVIERA) Is Nothing) Then
                columnValuesArray(0) = parentAVISOARRIBORowByFK_AVISOARRIBO_AVISOARRIBO_NAVIERA(0)
            End If
            rowAVISOARRIBO_NAVIERARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAVISOARRIBO_NAVIERARow)
            Return rowAVISOARRIBO_NAVIERARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AVISOARRIBO_NAVIERADataTable = CType(MyBase.Clone,AVISOARRIBO_NAVIERADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AVISOARRIBO_NAVIERADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODIGO = MyBase.Columns("CODIGO")
            Me.columnIDNAVIERA = MyBase.Columns("IDNAVIERA")
            Me.columnNAVIERA = MyBase.Columns("NAVIERA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnIDNAVIERA = New Global.System.Data.DataColumn("IDNAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNAVIERA)
            Me.columnNAVIERA = New Global.System.Data.DataColumn("NAVIERA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVIERA)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAVISOARRIBO_NAVIERARow() As AVISOARRIBO_NAVIERARow
            Return CType(Me.NewRow,AVISOARRIBO_NAVIERARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AVISOARRIBO_NAVIERARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AVISOARRIBO_NAVIERARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AVISOARRIBO_NAVIERARowChangedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAVIERARowChanged(Me, New AVISOARRIBO_NAVIERARowChangeEvent(CType(e.Row,AVISOARRIBO_NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AVISOARRIBO_NAVIERARowChangingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAVIERARowChanging(Me, New AVISOARRIBO_NAVIERARowChangeEvent(CType(e.Row,AVISOARRIBO_NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AVISOARRIBO_NAVIERARowDeletedEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAVIERARowDeleted(Me, New AVISOARRIBO_NAVIERARowChangeEvent(CType(e.Row,AVISOARRIBO_NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AVISOARRIBO_NAVIERARowDeletingEvent) Is Nothing) Then
                RaiseEvent AVISOARRIBO_NAVIERARowDeleting(Me, New AVISOARRIBO_NAVIERARowChangeEvent(CType(e.Row,AVISOARRIBO_NAVIERARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAVISOARRIBO_NAVIERARow(ByVal row As AVISOARRIBO_NAVIERARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_doctoAvisoArribo = New DS_doctoAvisoArribo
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
            attribute2.FixedValue = "AVISOARRIBO_NAVIERADataTable"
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
    Partial Public Class AVISOARRIBORow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO As AVISOARRIBODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO = CType(Me.Table,AVISOARRIBODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA_CREACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.FECHA_CREACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_CREACION' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.FECHA_CREACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMISOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.EMISORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMISOR' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.EMISORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.VIAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIAJE' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.VIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDBUQUE' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANDERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.BANDERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BANDERA' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.BANDERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TRBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRB' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TRBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.TRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRN' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.TRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LETRADELLAMADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.LETRADELLAMADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LETRADELLAMADA' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.LETRADELLAMADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.MANGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANGA' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.MANGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_ETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.F_ETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_ETA' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.F_ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_ETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.F_ETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_ETF' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.F_ETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPAISORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDPAISORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDPAISORIGEN' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDPAISORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.PAISORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISORIGEN' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.PAISORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPAISDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDPAISDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDPAISDESTINO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDPAISDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.PAISDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISDESTINO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.PAISDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPUERTOORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDPUERTOORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDPUERTOORIGEN' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDPUERTOORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTOORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.PUERTOORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTOORIGEN' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.PUERTOORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDPUERTODESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.IDPUERTODESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDPUERTODESTINO' de la tabla 'AVISOARRIBO' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.IDPUERTODESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTODESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.PUERTODESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTODESTINO' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.PUERTODESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTEAFACTURAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO.CTEAFACTURARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CTEAFACTURAR' de la tabla 'AVISOARRIBO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO.CTEAFACTURARColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
