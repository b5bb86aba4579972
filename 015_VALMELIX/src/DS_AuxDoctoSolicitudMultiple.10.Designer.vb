Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLEVEHICULORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO.VinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vin' de la tabla 'SOLMULTIPLEVEHICULO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO.VinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marca' de la tabla 'SOLMULTIPLEVEHICULO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'SOLMULTIPLEVEHICULO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEVEHICULO.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SOLMULTIPLEVEHICULO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEVEHICULO.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidPadreNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO.NidPadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidPadreNull()
            Me(Me.tableSOLMULTIPLEVEHICULO.NidPadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO.PtdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableSOLMULTIPLEVEHICULO.PtdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVinNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO.VinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVinNull()
            Me(Me.tableSOLMULTIPLEVEHICULO.VinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO.MarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcaNull()
            Me(Me.tableSOLMULTIPLEVEHICULO.MarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableSOLMULTIPLEVEHICULO.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEVEHICULO.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSOLMULTIPLEVEHICULO.PesoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOLMULTIPLECARGARow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLECARGA As SOLMULTIPLECARGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLECARGA = CType(Me.Table,SOLMULTIPLECARGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidPadre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.NidPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidPadre' de la tabla 'SOLMULTIPLECARGA' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.NidPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.PtdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'SOLMULTIPLECARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Embalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.EmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Embalaje' de la tabla 'SOLMULTIPLECARGA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.EmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescEmbalaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.DescEmbalajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescEmbalaje' de la tabla 'SOLMULTIPLECARGA' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.DescEmbalajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marcas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.MarcasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marcas' de la tabla 'SOLMULTIPLECARGA' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.MarcasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescMercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.DescMercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescMercancia' de la tabla 'SOLMULTIPLECARGA' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.DescMercanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.CantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SOLMULTIPLECARGA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SOLMULTIPLECARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.ImoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Imo' de la tabla 'SOLMULTIPLECARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.ImoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Voluminoso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.VoluminosoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Voluminoso' de la tabla 'SOLMULTIPLECARGA' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.VoluminosoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Un() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.UnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Un' de la tabla 'SOLMULTIPLECARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.UnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioDeposito() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLECARGA.FolioDepositoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioDeposito' de la tabla 'SOLMULTIPLECARGA' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLECARGA.FolioDepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidPadreNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.NidPadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidPadreNull()
            Me(Me.tableSOLMULTIPLECARGA.NidPadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.PtdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableSOLMULTIPLECARGA.PtdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.EmbalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmbalajeNull()
            Me(Me.tableSOLMULTIPLECARGA.EmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescEmbalajeNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.DescEmbalajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescEmbalajeNull()
            Me(Me.tableSOLMULTIPLECARGA.DescEmbalajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarcasNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.MarcasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarcasNull()
            Me(Me.tableSOLMULTIPLECARGA.MarcasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.DescMercanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescMercanciaNull()
            Me(Me.tableSOLMULTIPLECARGA.DescMercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableSOLMULTIPLECARGA.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSOLMULTIPLECARGA.PesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.ImoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImoNull()
            Me(Me.tableSOLMULTIPLECARGA.ImoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoluminosoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.VoluminosoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoluminosoNull()
            Me(Me.tableSOLMULTIPLECARGA.VoluminosoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.UnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnNull()
            Me(Me.tableSOLMULTIPLECARGA.UnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioDepositoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLECARGA.FolioDepositoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioDepositoNull()
            Me(Me.tableSOLMULTIPLECARGA.FolioDepositoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SOLMULTIPLEALMACENRow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLEALMACEN As SOLMULTIPLEALMACENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLEALMACEN = CType(Me.Table,SOLMULTIPLEALMACENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidPadre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.NidPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidPadre' de la tabla 'SOLMULTIPLEALMACEN' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.NidPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.PtdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'SOLMULTIPLEALMACEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_Mov() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.Tipo_MovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tipo_Mov' de la tabla 'SOLMULTIPLEALMACEN' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.Tipo_MovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cve_Concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.Cve_ConceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cve_Concepto' de la tabla 'SOLMULTIPLEALMACEN' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.Cve_ConceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Mov() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.Numero_MovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Numero_Mov' de la tabla 'SOLMULTIPLEALMACEN' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.Numero_MovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.CantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SOLMULTIPLEALMACEN' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.PesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SOLMULTIPLEALMACEN' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Almacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.AlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Almacen' de la tabla 'SOLMULTIPLEALMACEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.AlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Area' de la tabla 'SOLMULTIPLEALMACEN' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Muelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.MuelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Muelle' de la tabla 'SOLMULTIPLEALMACEN' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.MuelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maniobrista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.ManiobristaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Maniobrista' de la tabla 'SOLMULTIPLEALMACEN' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.ManiobristaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_Almacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.Nombre_AlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre_Almacen' de la tabla 'SOLMULTIPLEALMACEN' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.Nombre_AlmacenColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
