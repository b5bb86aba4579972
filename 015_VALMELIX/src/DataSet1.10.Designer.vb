Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T976Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Return CType(Me(Me.tableT976.ConocimientoColumn),String)
            End Get
            Set
                Me(Me.tableT976.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.PuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoCargaDesc' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.PuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.PaisPuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuertoCargaDesc' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.PaisPuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Secuencia() As String
            Get
                Return CType(Me(Me.tableT976.SecuenciaColumn),String)
            End Get
            Set
                Me(Me.tableT976.SecuenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoMercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.TipoMercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMercancia' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.TipoMercanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoEmbalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.TipoEmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoEmbalaje' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.TipoEmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MarcasNumeros() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.MarcasNumerosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MarcasNumeros' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.MarcasNumerosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPiezas() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.TotalPiezasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalPiezas' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.TotalPiezasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PesoBrutoVolumen() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.PesoBrutoVolumenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PesoBrutoVolumen' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.PesoBrutoVolumenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.UnidadMedidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadMedida' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionGeneral() As String
            Get
                Try 
                    Return CType(Me(Me.tableT976.DescripcionGeneralColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionGeneral' de la tabla 'T976' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT976.DescripcionGeneralColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T950Row() As T950Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T950_T976")),T950Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T950_T976"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT976.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT976.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT976.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT976.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT976.PuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoCargaDescNull()
            Me(Me.tableT976.PuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT976.PaisPuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisPuertoCargaDescNull()
            Me(Me.tableT976.PaisPuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableT976.TipoMercanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoMercanciaNull()
            Me(Me.tableT976.TipoMercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableT976.TipoEmbalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoEmbalajeNull()
            Me(Me.tableT976.TipoEmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcasNumerosNull() As Boolean
            Return Me.IsNull(Me.tableT976.MarcasNumerosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcasNumerosNull()
            Me(Me.tableT976.MarcasNumerosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPiezasNull() As Boolean
            Return Me.IsNull(Me.tableT976.TotalPiezasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPiezasNull()
            Me(Me.tableT976.TotalPiezasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoBrutoVolumenNull() As Boolean
            Return Me.IsNull(Me.tableT976.PesoBrutoVolumenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoBrutoVolumenNull()
            Me(Me.tableT976.PesoBrutoVolumenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadMedidaNull() As Boolean
            Return Me.IsNull(Me.tableT976.UnidadMedidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadMedidaNull()
            Me(Me.tableT976.UnidadMedidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionGeneralNull() As Boolean
            Return Me.IsNull(Me.tableT976.DescripcionGeneralColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionGeneralNull()
            Me(Me.tableT976.DescripcionGeneralColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetT980Rows() As T980Row()
            If (Me.Table.ChildRelations("FK_T976_T980") Is Nothing) Then
                Return New T980Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T976_T980")),T980Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetT978Rows() As T978Row()
            If (Me.Table.ChildRelations("FK_T976_T978") Is Nothing) Then
                Return New T978Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T976_T978")),T978Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetT977Rows() As T977Row()
            If (Me.Table.ChildRelations("T976_T977") Is Nothing) Then
                Return New T977Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("T976_T977")),T977Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T951Row
        Inherits Global.System.Data.DataRow
        
        Private tableT951 As T951DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT951 = CType(Me.Table,T951DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT951.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T951' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT951.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT951.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T951' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT951.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Return CType(Me(Me.tableT951.ConocimientoColumn),String)
            End Get
            Set
                Me(Me.tableT951.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT951.PuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoCargaDesc' de la tabla 'T951' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT951.PuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT951.PaisPuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuertoCargaDesc' de la tabla 'T951' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT951.PaisPuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCaso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT951.TipoCasoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCaso' de la tabla 'T951' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT951.TipoCasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentificadorCaso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT951.IdentificadorCasoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdentificadorCaso' de la tabla 'T951' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT951.IdentificadorCasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T950Row() As T950Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T950_T951")),T950Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T950_T951"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT951.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT951.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT951.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT951.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT951.PuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoCargaDescNull()
            Me(Me.tableT951.PuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT951.PaisPuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisPuertoCargaDescNull()
            Me(Me.tableT951.PaisPuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCasoNull() As Boolean
            Return Me.IsNull(Me.tableT951.TipoCasoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCasoNull()
            Me(Me.tableT951.TipoCasoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentificadorCasoNull() As Boolean
            Return Me.IsNull(Me.tableT951.IdentificadorCasoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentificadorCasoNull()
            Me(Me.tableT951.IdentificadorCasoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class T952Row
        Inherits Global.System.Data.DataRow
        
        Private tableT952 As T952DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT952 = CType(Me.Table,T952DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.ConocimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Conocimiento' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.PuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoCargaDesc' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.PuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.PaisPuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuertoCargaDesc' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.PaisPuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPuerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.TipoPuertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoPuerto' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.TipoPuertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClavePuerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.ClavePuertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClavePuerto' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.ClavePuertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuerto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT952.PaisPuertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuerto' de la tabla 'T952' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT952.PaisPuertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T950Row() As T950Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T950_T952")),T950Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T950_T952"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT952.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT952.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT952.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT952.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConocimientoNull() As Boolean
            Return Me.IsNull(Me.tableT952.ConocimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConocimientoNull()
            Me(Me.tableT952.ConocimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT952.PuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoCargaDescNull()
            Me(Me.tableT952.PuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT952.PaisPuertoCargaDescColumn)
        End Function
        
    End Class
    
End Class
