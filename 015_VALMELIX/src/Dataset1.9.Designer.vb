Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T901Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViajeNull() As Boolean
            Return Me.IsNull(Me.tableT901.ViajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViajeNull()
            Me(Me.tableT901.ViajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDPuertoNull() As Boolean
            Return Me.IsNull(Me.tableT901.IDPuertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDPuertoNull()
            Me(Me.tableT901.IDPuertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClavePaisBanderaNull() As Boolean
            Return Me.IsNull(Me.tableT901.ClavePaisBanderaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClavePaisBanderaNull()
            Me(Me.tableT901.ClavePaisBanderaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaETAETDNull() As Boolean
            Return Me.IsNull(Me.tableT901.FechaETAETDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaETAETDNull()
            Me(Me.tableT901.FechaETAETDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoOperacionNull() As Boolean
            Return Me.IsNull(Me.tableT901.TipoOperacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoOperacionNull()
            Me(Me.tableT901.TipoOperacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalConocimientosNull() As Boolean
            Return Me.IsNull(Me.tableT901.TotalConocimientosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalConocimientosNull()
            Me(Me.tableT901.TotalConocimientosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T902Row
        Inherits Global.System.Data.DataRow
        
        Private tableT902 As T902DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT902 = CType(Me.Table,T902DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT902.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T902' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT902.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT902.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T902' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT902.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveTransportista() As String
            Get
                Try 
                    Return CType(Me(Me.tableT902.ClaveTransportistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveTransportista' de la tabla 'T902' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT902.ClaveTransportistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCaso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT902.TipoCasoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCaso' de la tabla 'T902' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT902.TipoCasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentificadorCaso() As String
            Get
                Try 
                    Return CType(Me(Me.tableT902.IdentificadorCasoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IdentificadorCaso' de la tabla 'T902' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT902.IdentificadorCasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT902.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT902.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT902.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT902.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveTransportistaNull() As Boolean
            Return Me.IsNull(Me.tableT902.ClaveTransportistaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveTransportistaNull()
            Me(Me.tableT902.ClaveTransportistaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCasoNull() As Boolean
            Return Me.IsNull(Me.tableT902.TipoCasoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCasoNull()
            Me(Me.tableT902.TipoCasoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentificadorCasoNull() As Boolean
            Return Me.IsNull(Me.tableT902.IdentificadorCasoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentificadorCasoNull()
            Me(Me.tableT902.IdentificadorCasoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T950Row
        Inherits Global.System.Data.DataRow
        
        Private tableT950 As T950DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT950 = CType(Me.Table,T950DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT950.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T950' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT950.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT950.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T950' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT950.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Return CType(Me(Me.tableT950.ConocimientoColumn),String)
            End Get
            Set
                Me(Me.tableT950.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT950.PuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoCargaDesc' de la tabla 'T950' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT950.PuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuertoCarga_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT950.PaisPuertoCarga_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuertoCarga Desc' de la tabla 'T950' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT950.PaisPuertoCarga_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecintoFiscalizado() As String
            Get
                Try 
                    Return CType(Me(Me.tableT950.RecintoFiscalizadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecintoFiscalizado' de la tabla 'T950' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT950.RecintoFiscalizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoConocimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableT950.TipoConocimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoConocimiento' de la tabla 'T950' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT950.TipoConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConocimientoReferencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT950.ConocimientoReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientoReferencia' de la tabla 'T950' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT950.ConocimientoReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT950.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT950.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT950.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT950.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT950.PuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoCargaDescNull()
            Me(Me.tableT950.PuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisPuertoCarga_DescNull() As Boolean
            Return Me.IsNull(Me.tableT950.PaisPuertoCarga_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisPuertoCarga_DescNull()
            Me(Me.tableT950.PaisPuertoCarga_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecintoFiscalizadoNull() As Boolean
            Return Me.IsNull(Me.tableT950.RecintoFiscalizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecintoFiscalizadoNull()
            Me(Me.tableT950.RecintoFiscalizadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoConocimientoNull() As Boolean
            Return Me.IsNull(Me.tableT950.TipoConocimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoConocimientoNull()
            Me(Me.tableT950.TipoConocimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConocimientoReferenciaNull() As Boolean
            Return Me.IsNull(Me.tableT950.ConocimientoReferenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConocimientoReferenciaNull()
            Me(Me.tableT950.ConocimientoReferenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetT953Rows() As T953Row()
            If (Me.Table.ChildRelations("FK_T950_T953") Is Nothing) Then
                Return New T953Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T950_T953")),T953Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetT952Rows() As T952Row()
            If (Me.Table.ChildRelations("FK_T950_T952") Is Nothing) Then
                Return New T952Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T950_T952")),T952Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetT951Rows() As T951Row()
            If (Me.Table.ChildRelations("FK_T950_T951") Is Nothing) Then
                Return New T951Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T950_T951")),T951Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetT976Rows() As T976Row()
            If (Me.Table.ChildRelations("FK_T950_T976") Is Nothing) Then
                Return New T976Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_T950_T976")),T976Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T977Row
        Inherits Global.System.Data.DataRow
        
        Private tableT977 As T977DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT977 = CType(Me.Table,T977DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Return CType(Me(Me.tableT977.ConocimientoColumn),String)
            End Get
            Set
                Me(Me.tableT977.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.PuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoCargaDesc' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.PuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.PaisPuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuertoCargaDesc' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.PaisPuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Secuencia() As String
            Get
                Return CType(Me(Me.tableT977.SecuenciaColumn),String)
            End Get
            Set
                Me(Me.tableT977.SecuenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InformacionAdicional() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.InformacionAdicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'InformacionAdicional' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.InformacionAdicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaseDivisionMercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.ClaseDivisionMercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaseDivisionMercancia' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.ClaseDivisionMercanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroNacionesUnidas() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.NumeroNacionesUnidasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroNacionesUnidas' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.NumeroNacionesUnidasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.ContactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Contacto' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.ContactoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableT977.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'T977' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT977.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T976RowParent() As T976Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T976_T977")),T976Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T976_T977"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT977.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT977.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT977.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT977.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT977.PuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoCargaDescNull()
            Me(Me.tableT977.PuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT977.PaisPuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisPuertoCargaDescNull()
            Me(Me.tableT977.PaisPuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInformacionAdicionalNull() As Boolean
            Return Me.IsNull(Me.tableT977.InformacionAdicionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInformacionAdicionalNull()
            Me(Me.tableT977.InformacionAdicionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaseDivisionMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableT977.ClaseDivisionMercanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaseDivisionMercanciaNull()
            Me(Me.tableT977.ClaseDivisionMercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroNacionesUnidasNull() As Boolean
            Return Me.IsNull(Me.tableT977.NumeroNacionesUnidasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroNacionesUnidasNull()
            Me(Me.tableT977.NumeroNacionesUnidasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactoNull() As Boolean
            Return Me.IsNull(Me.tableT977.ContactoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactoNull()
            Me(Me.tableT977.ContactoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableT977.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableT977.NombreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class T976Row
        Inherits Global.System.Data.DataRow
        
        Private tableT976 As T976DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT976 = CType(Me.Table,T976DataTable)
        End Sub
        
    End Class
    
End Class
