Option Strict Off
Option Explicit On

Partial Public Class DS_doctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetVEHICULOSRows() As VEHICULOSRow()
            If (Me.Table.ChildRelations("FK_SOLMULTIPLE_VEHICULOS") Is Nothing) Then
                Return New VEHICULOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SOLMULTIPLE_VEHICULOS")),VEHICULOSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMERCANCIASRows() As MERCANCIASRow()
            If (Me.Table.ChildRelations("FK_SOLMULTIPLE_MERCANCIAS") Is Nothing) Then
                Return New MERCANCIASRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SOLMULTIPLE_MERCANCIAS")),MERCANCIASRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MERCANCIASRow
        Inherits Global.System.Data.DataRow
        
        Private tableMERCANCIAS As MERCANCIASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMERCANCIAS = CType(Me.Table,MERCANCIASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableMERCANCIAS.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableMERCANCIAS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Return CType(Me(Me.tableMERCANCIAS.PtdaColumn),String)
            End Get
            Set
                Me(Me.tableMERCANCIAS.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.EmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Embalaje' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.EmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescEmbalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.DescEmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescEmbalaje' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.DescEmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marcas() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.MarcasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marcas' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.MarcasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescMercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.DescMercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescMercancia' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.DescMercanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.CantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.ImoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Imo' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.ImoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Voluminoso() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.VoluminosoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Voluminoso' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.VoluminosoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Un() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.UnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Un' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.UnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioDeposito() As String
            Get
                Try 
                    Return CType(Me(Me.tableMERCANCIAS.FolioDepositoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioDeposito' de la tabla 'MERCANCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMERCANCIAS.FolioDepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOLMULTIPLERow() As SOLMULTIPLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SOLMULTIPLE_MERCANCIAS")),SOLMULTIPLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SOLMULTIPLE_MERCANCIAS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.EmbalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmbalajeNull()
            Me(Me.tableMERCANCIAS.EmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.DescEmbalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescEmbalajeNull()
            Me(Me.tableMERCANCIAS.DescEmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcasNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.MarcasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcasNull()
            Me(Me.tableMERCANCIAS.MarcasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.DescMercanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescMercanciaNull()
            Me(Me.tableMERCANCIAS.DescMercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableMERCANCIAS.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableMERCANCIAS.PesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.ImoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImoNull()
            Me(Me.tableMERCANCIAS.ImoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoluminosoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.VoluminosoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoluminosoNull()
            Me(Me.tableMERCANCIAS.VoluminosoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.UnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnNull()
            Me(Me.tableMERCANCIAS.UnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioDepositoNull() As Boolean
            Return Me.IsNull(Me.tableMERCANCIAS.FolioDepositoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioDepositoNull()
            Me(Me.tableMERCANCIAS.FolioDepositoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VEHICULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableVEHICULOS As VEHICULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVEHICULOS = CType(Me.Table,VEHICULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableVEHICULOS.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableVEHICULOS.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Return CType(Me(Me.tableVEHICULOS.PtdaColumn),String)
            End Get
            Set
                Me(Me.tableVEHICULOS.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vin() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.VinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vin' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.VinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marca' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOLMULTIPLERow() As SOLMULTIPLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SOLMULTIPLE_VEHICULOS")),SOLMULTIPLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SOLMULTIPLE_VEHICULOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVinNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOS.VinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVinNull()
            Me(Me.tableVEHICULOS.VinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOS.MarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcaNull()
            Me(Me.tableVEHICULOS.MarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOS.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableVEHICULOS.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableVEHICULOS.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableVEHICULOS.PesoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTENEDORESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTENEDORES As CONTENEDORESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTENEDORES = CType(Me.Table,CONTENEDORESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableCONTENEDORES.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableCONTENEDORES.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Return CType(Me(Me.tableCONTENEDORES.PtdaColumn),String)
            End Get
            Set
                Me(Me.tableCONTENEDORES.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORES.TraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Trafico' de la tabla 'CONTENEDORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORES.TraficoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sello() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORES.SelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sello' de la tabla 'CONTENEDORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORES.SelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tara() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORES.TaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tara' de la tabla 'CONTENEDORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORES.TaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capacidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORES.CapacidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Capacidad' de la tabla 'CONTENEDORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORES.CapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORES.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'CONTENEDORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORES.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoM3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORES.TipoM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoM3' de la tabla 'CONTENEDORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORES.TipoM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTENEDORES.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'CONTENEDORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTENEDORES.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOLMULTIPLERow() As SOLMULTIPLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SOLMULTIPLE_CONTENEDORES")),SOLMULTIPLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SOLMULTIPLE_CONTENEDORES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTraficoNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.TraficoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTraficoNull()
            Me(Me.tableCONTENEDORES.TraficoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.SelloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloNull()
            Me(Me.tableCONTENEDORES.SelloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaraNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.TaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaraNull()
            Me(Me.tableCONTENEDORES.TaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapacidadNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.CapacidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapacidadNull()
            Me(Me.tableCONTENEDORES.CapacidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.EstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tableCONTENEDORES.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoM3Null() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.TipoM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoM3Null()
            Me(Me.tableCONTENEDORES.TipoM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableCONTENEDORES.PesoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ALMACENESRow
        Inherits Global.System.Data.DataRow
        
        Private tableALMACENES As ALMACENESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableALMACENES = CType(Me.Table,ALMACENESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableALMACENES.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableALMACENES.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Return CType(Me(Me.tableALMACENES.PtdaColumn),String)
            End Get
            Set
                Me(Me.tableALMACENES.PtdaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
