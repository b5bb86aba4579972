Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T952Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisPuertoCargaDescNull()
            Me(Me.tableT952.PaisPuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoPuertoNull() As Boolean
            Return Me.IsNull(Me.tableT952.TipoPuertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoPuertoNull()
            Me(Me.tableT952.TipoPuertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClavePuertoNull() As Boolean
            Return Me.IsNull(Me.tableT952.ClavePuertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClavePuertoNull()
            Me(Me.tableT952.ClavePuertoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisPuertoNull() As Boolean
            Return Me.IsNull(Me.tableT952.PaisPuertoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisPuertoNull()
            Me(Me.tableT952.PaisPuertoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T953Row
        Inherits Global.System.Data.DataRow
        
        Private tableT953 As T953DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT953 = CType(Me.Table,T953DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.ConocimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Conocimiento' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.PuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoCargaDesc' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.PuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.PaisPuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuertoCargaDesc' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.PaisPuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoFigura() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.TipoFiguraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoFigura' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.TipoFiguraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveIdentificacionFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.ClaveIdentificacionFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveIdentificacionFiscal' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.ClaveIdentificacionFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Domicilio() As String
            Get
                Try 
                    Return CType(Me(Me.tableT953.DomicilioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Domicilio' de la tabla 'T953' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT953.DomicilioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T950Row() As T950Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_T950_T953")),T950Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_T950_T953"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT953.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT953.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT953.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT953.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConocimientoNull() As Boolean
            Return Me.IsNull(Me.tableT953.ConocimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConocimientoNull()
            Me(Me.tableT953.ConocimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT953.PuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuertoCargaDescNull()
            Me(Me.tableT953.PuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisPuertoCargaDescNull() As Boolean
            Return Me.IsNull(Me.tableT953.PaisPuertoCargaDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisPuertoCargaDescNull()
            Me(Me.tableT953.PaisPuertoCargaDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoFiguraNull() As Boolean
            Return Me.IsNull(Me.tableT953.TipoFiguraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoFiguraNull()
            Me(Me.tableT953.TipoFiguraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableT953.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableT953.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveIdentificacionFiscalNull() As Boolean
            Return Me.IsNull(Me.tableT953.ClaveIdentificacionFiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveIdentificacionFiscalNull()
            Me(Me.tableT953.ClaveIdentificacionFiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDomicilioNull() As Boolean
            Return Me.IsNull(Me.tableT953.DomicilioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDomicilioNull()
            Me(Me.tableT953.DomicilioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T801Row
        Inherits Global.System.Data.DataRow
        
        Private tableT801 As T801DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT801 = CType(Me.Table,T801DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT801.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T801' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT801.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreArchivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT801.NombreArchivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreArchivo' de la tabla 'T801' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT801.NombreArchivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadManifiestos() As String
            Get
                Try 
                    Return CType(Me(Me.tableT801.CantidadManifiestosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadManifiestos' de la tabla 'T801' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT801.CantidadManifiestosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadRegistros() As String
            Get
                Try 
                    Return CType(Me(Me.tableT801.CantidadRegistrosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadRegistros' de la tabla 'T801' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT801.CantidadRegistrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT801.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT801.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreArchivoNull() As Boolean
            Return Me.IsNull(Me.tableT801.NombreArchivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreArchivoNull()
            Me(Me.tableT801.NombreArchivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadManifiestosNull() As Boolean
            Return Me.IsNull(Me.tableT801.CantidadManifiestosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadManifiestosNull()
            Me(Me.tableT801.CantidadManifiestosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadRegistrosNull() As Boolean
            Return Me.IsNull(Me.tableT801.CantidadRegistrosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadRegistrosNull()
            Me(Me.tableT801.CantidadRegistrosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T900Row
        Inherits Global.System.Data.DataRow
        
        Private tableT900 As T900DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT900 = CType(Me.Table,T900DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT900.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T900' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT900.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT900.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T900' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT900.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveCAAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableT900.ClaveCAATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveCAAT' de la tabla 'T900' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT900.ClaveCAATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoMovimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableT900.TipoMovimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoMovimiento' de la tabla 'T900' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT900.TipoMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AduanaSeccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableT900.AduanaSeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AduanaSeccion' de la tabla 'T900' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT900.AduanaSeccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcuseElectronico() As String
            Get
                Try 
                    Return CType(Me(Me.tableT900.AcuseElectronicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AcuseElectronico' de la tabla 'T900' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT900.AcuseElectronicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoRegistroNull() As Boolean
            Return Me.IsNull(Me.tableT900.TipoRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoRegistroNull()
            Me(Me.tableT900.TipoRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroUnicoManifiestoNull() As Boolean
            Return Me.IsNull(Me.tableT900.NumeroUnicoManifiestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroUnicoManifiestoNull()
            Me(Me.tableT900.NumeroUnicoManifiestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveCAATNull() As Boolean
            Return Me.IsNull(Me.tableT900.ClaveCAATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveCAATNull()
            Me(Me.tableT900.ClaveCAATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoMovimientoNull() As Boolean
            Return Me.IsNull(Me.tableT900.TipoMovimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoMovimientoNull()
            Me(Me.tableT900.TipoMovimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAduanaSeccionNull() As Boolean
            Return Me.IsNull(Me.tableT900.AduanaSeccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAduanaSeccionNull()
            Me(Me.tableT900.AduanaSeccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcuseElectronicoNull() As Boolean
            Return Me.IsNull(Me.tableT900.AcuseElectronicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcuseElectronicoNull()
            Me(Me.tableT900.AcuseElectronicoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class T978Row
        Inherits Global.System.Data.DataRow
        
        Private tableT978 As T978DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT978 = CType(Me.Table,T978DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableT978.TipoRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoRegistro' de la tabla 'T978' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT978.TipoRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroUnicoManifiesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT978.NumeroUnicoManifiestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroUnicoManifiesto' de la tabla 'T978' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT978.NumeroUnicoManifiestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conocimiento() As String
            Get
                Return CType(Me(Me.tableT978.ConocimientoColumn),String)
            End Get
            Set
                Me(Me.tableT978.ConocimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT978.PuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuertoCargaDesc' de la tabla 'T978' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT978.PuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisPuertoCargaDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableT978.PaisPuertoCargaDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisPuertoCargaDesc' de la tabla 'T978' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT978.PaisPuertoCargaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Secuencia() As String
            Get
                Return CType(Me(Me.tableT978.SecuenciaColumn),String)
            End Get
            Set
                Me(Me.tableT978.SecuenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroContenedor() As String
            Get
                Return CType(Me(Me.tableT978.NumeroContenedorColumn),String)
            End Get
            Set
                Me(Me.tableT978.NumeroContenedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoContenedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableT978.TipoContenedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoContenedor' de la tabla 'T978' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT978.TipoContenedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveTipoServicio() As String
            Get
                Try 
                    Return CType(Me(Me.tableT978.ClaveTipoServicioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveTipoServicio' de la tabla 'T978' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT978.ClaveTipoServicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PesoBruto() As String
            Get
                Try 
                    Return CType(Me(Me.tableT978.PesoBrutoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PesoBruto' de la tabla 'T978' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableT978.PesoBrutoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
