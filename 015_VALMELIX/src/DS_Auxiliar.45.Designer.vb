Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MCIA_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvidNull()
            Me(Me.tableMCIA_CLIENTE.vidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableMCIA_CLIENTE.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isid_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE.id_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setid_mciaNull()
            Me(Me.tableMCIA_CLIENTE.id_mciaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MCIA_CLIENTE_SELRow
        Inherits Global.System.Data.DataRow
        
        Private tableMCIA_CLIENTE_SEL As MCIA_CLIENTE_SELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMCIA_CLIENTE_SEL = CType(Me.Table,MCIA_CLIENTE_SELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vid() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE_SEL.vidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vid' de la tabla 'MCIA_CLIENTE_SEL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE_SEL.vidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tipo_maniobra() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE_SEL.tipo_maniobraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_maniobra' de la tabla 'MCIA_CLIENTE_SEL' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE_SEL.tipo_maniobraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id_mcia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE_SEL.id_mciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_mcia' de la tabla 'MCIA_CLIENTE_SEL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE_SEL.id_mciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cliente_facturar() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE_SEL.cliente_facturarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliente_facturar' de la tabla 'MCIA_CLIENTE_SEL' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE_SEL.cliente_facturarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rfc_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableMCIA_CLIENTE_SEL.rfc_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rfc_cliente' de la tabla 'MCIA_CLIENTE_SEL' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMCIA_CLIENTE_SEL.rfc_clienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvidNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE_SEL.vidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvidNull()
            Me(Me.tableMCIA_CLIENTE_SEL.vidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istipo_maniobraNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE_SEL.tipo_maniobraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settipo_maniobraNull()
            Me(Me.tableMCIA_CLIENTE_SEL.tipo_maniobraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isid_mciaNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE_SEL.id_mciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setid_mciaNull()
            Me(Me.tableMCIA_CLIENTE_SEL.id_mciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscliente_facturarNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE_SEL.cliente_facturarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcliente_facturarNull()
            Me(Me.tableMCIA_CLIENTE_SEL.cliente_facturarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrfc_clienteNull() As Boolean
            Return Me.IsNull(Me.tableMCIA_CLIENTE_SEL.rfc_clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrfc_clienteNull()
            Me(Me.tableMCIA_CLIENTE_SEL.rfc_clienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class PLANEACIONRow
        Inherits Global.System.Data.DataRow
        
        Private tablePLANEACION As PLANEACIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePLANEACION = CType(Me.Table,PLANEACIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NIDVIAJE() As String
            Get
                If Me.IsNIDVIAJENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.NIDVIAJEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.NIDVIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.NOMBRE_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_BUQUE' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.NOMBRE_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FETA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.FETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETA' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.FETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FETF() As String
            Get
                If Me.IsFETFNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.FETFColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.FETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FINIOP() As String
            Get
                If Me.IsFINIOPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.FINIOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.FINIOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FFINOP() As String
            Get
                If Me.IsFFINOPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.FFINOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.FFINOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FATRAQUEPOSIBLE() As String
            Get
                If Me.IsFATRAQUEPOSIBLENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.FATRAQUEPOSIBLEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.FATRAQUEPOSIBLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TOTAL_GANCHOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.TOTAL_GANCHOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TOTAL_GANCHOS' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.TOTAL_GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TOTAL_TONELADAS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.TOTAL_TONELADASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TOTAL_TONELADAS' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.TOTAL_TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PCTCAMION() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.PCTCAMIONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PCTCAMION' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.PCTCAMIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PCTFFCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.PCTFFCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PCTFFCC' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.PCTFFCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PCTALMACEN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.PCTALMACENColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PCTALMACEN' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.PCTALMACENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CANTIDAD_CAMION() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.CANTIDAD_CAMIONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD_CAMION' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.CANTIDAD_CAMIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CANTIDAD_FFCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.CANTIDAD_FFCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD_FFCC' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.CANTIDAD_FFCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOCUMENTO_CODIGO() As String
            Get
                If Me.IsDOCUMENTO_CODIGONull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.DOCUMENTO_CODIGOColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.DOCUMENTO_CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOCUMENTO_USUARIO() As String
            Get
                If Me.IsDOCUMENTO_USUARIONull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.DOCUMENTO_USUARIOColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.DOCUMENTO_USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOCUMENTO_FECHA() As String
            Get
                If Me.IsDOCUMENTO_FECHANull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.DOCUMENTO_FECHAColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.DOCUMENTO_FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OBSERVACIONES() As String
            Get
                If Me.IsOBSERVACIONESNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.OBSERVACIONESColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.OBSERVACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_TOTAL_GANCHOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.IMPO_TOTAL_GANCHOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_TOTAL_GANCHOS' de la tabla 'PLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_TOTAL_GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_TOTAL_TONELADAS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.IMPO_TOTAL_TONELADASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_TOTAL_TONELADAS' de la tabla 'PLANEACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_TOTAL_TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_PCT_CAMION() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.IMPO_PCT_CAMIONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_PCT_CAMION' de la tabla 'PLANEACION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_PCT_CAMIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_PCT_FFCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.IMPO_PCT_FFCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_PCT_FFCC' de la tabla 'PLANEACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_PCT_FFCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_PCT_ALMACEN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.IMPO_PCT_ALMACENColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_PCT_ALMACEN' de la tabla 'PLANEACION' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_PCT_ALMACENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_CANTIDAD_CAMION() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.IMPO_CANTIDAD_CAMIONColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_CANTIDAD_CAMION' de la tabla 'PLANEACION' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_CANTIDAD_CAMIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_CANTIDAD_FFCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePLANEACION.IMPO_CANTIDAD_FFCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_CANTIDAD_FFCC' de la tabla 'PLANEACION' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_CANTIDAD_FFCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_OBSERVACIONES() As String
            Get
                If Me.IsIMPO_OBSERVACIONESNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.IMPO_OBSERVACIONESColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_OBSERVACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_FINICIOOPERACION() As String
            Get
                If Me.IsIMPO_FINICIOOPERACIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.IMPO_FINICIOOPERACIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_FINICIOOPERACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPO_FFINOPERACION() As String
            Get
                If Me.IsIMPO_FFINOPERACIONNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePLANEACION.IMPO_FFINOPERACIONColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePLANEACION.IMPO_FFINOPERACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNIDVIAJENull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.NIDVIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNIDVIAJENull()
            Me(Me.tablePLANEACION.NIDVIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOMBRE_BUQUENull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.NOMBRE_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOMBRE_BUQUENull()
            Me(Me.tablePLANEACION.NOMBRE_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFETANull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.FETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFETANull()
            Me(Me.tablePLANEACION.FETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFETFNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.FETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFETFNull()
            Me(Me.tablePLANEACION.FETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFINIOPNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.FINIOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFINIOPNull()
            Me(Me.tablePLANEACION.FINIOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFFINOPNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.FFINOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFFINOPNull()
            Me(Me.tablePLANEACION.FFINOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFATRAQUEPOSIBLENull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.FATRAQUEPOSIBLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFATRAQUEPOSIBLENull()
            Me(Me.tablePLANEACION.FATRAQUEPOSIBLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTOTAL_GANCHOSNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.TOTAL_GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTOTAL_GANCHOSNull()
            Me(Me.tablePLANEACION.TOTAL_GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTOTAL_TONELADASNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.TOTAL_TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTOTAL_TONELADASNull()
            Me(Me.tablePLANEACION.TOTAL_TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPCTCAMIONNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.PCTCAMIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPCTCAMIONNull()
            Me(Me.tablePLANEACION.PCTCAMIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPCTFFCCNull() As Boolean
            Return Me.IsNull(Me.tablePLANEACION.PCTFFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPCTFFCCNull()
            Me(Me.tablePLANEACION.PCTFFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
