Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DS_docfirma
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DETALLERow
        Inherits Global.System.Data.DataRow
        
        Private tableDETALLE As DETALLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDETALLE = CType(Me.Table,DETALLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FOLIO_DE_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.FOLIO_DE_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO_DE_INGRESO' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.FOLIO_DE_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MARCAS_Y_NUMEROS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.MARCAS_Y_NUMEROSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARCAS_Y_NUMEROS' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.MARCAS_Y_NUMEROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CAPACIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.CAPACIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAPACIDAD' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.CAPACIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SELLOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.SELLOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SELLOS' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.SELLOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PESO_NETO_MERCANCIA_KG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.PESO_NETO_MERCANCIA_KGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PESO_NETO_MERCANCIA_KG' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.PESO_NETO_MERCANCIA_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TARA_CONTENEDOR_KG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.TARA_CONTENEDOR_KGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARA_CONTENEDOR_KG' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.TARA_CONTENEDOR_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PESO_BRUTO_CONTENEDOR_KG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.PESO_BRUTO_CONTENEDOR_KGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PESO BRUTO CONTENEDOR KG' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.PESO_BRUTO_CONTENEDOR_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIPO_CONTENEDOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.TIPO_CONTENEDORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO CONTENEDOR' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.TIPO_CONTENEDORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMO' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.UNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UN' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.UNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDETALLE.EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMBALAJE' in table 'DETALLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDETALLE.EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENCABEZADORow() As ENCABEZADORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ENCABEZADO_DETALLE")),ENCABEZADORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ENCABEZADO_DETALLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFOLIO_DE_INGRESONull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.FOLIO_DE_INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFOLIO_DE_INGRESONull()
            Me(Me.tableDETALLE.FOLIO_DE_INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMARCAS_Y_NUMEROSNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.MARCAS_Y_NUMEROSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMARCAS_Y_NUMEROSNull()
            Me(Me.tableDETALLE.MARCAS_Y_NUMEROSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCAPACIDADNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.CAPACIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCAPACIDADNull()
            Me(Me.tableDETALLE.CAPACIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSELLOSNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.SELLOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSELLOSNull()
            Me(Me.tableDETALLE.SELLOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPESO_NETO_MERCANCIA_KGNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.PESO_NETO_MERCANCIA_KGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPESO_NETO_MERCANCIA_KGNull()
            Me(Me.tableDETALLE.PESO_NETO_MERCANCIA_KGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTARA_CONTENEDOR_KGNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.TARA_CONTENEDOR_KGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTARA_CONTENEDOR_KGNull()
            Me(Me.tableDETALLE.TARA_CONTENEDOR_KGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPESO_BRUTO_CONTENEDOR_KGNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.PESO_BRUTO_CONTENEDOR_KGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPESO_BRUTO_CONTENEDOR_KGNull()
            Me(Me.tableDETALLE.PESO_BRUTO_CONTENEDOR_KGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTIPO_CONTENEDORNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.TIPO_CONTENEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTIPO_CONTENEDORNull()
            Me(Me.tableDETALLE.TIPO_CONTENEDORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIMONull()
            Me(Me.tableDETALLE.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUNNull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.UNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUNNull()
            Me(Me.tableDETALLE.UNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableDETALLE.EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEMBALAJENull()
            Me(Me.tableDETALLE.EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class IMPORTADOR_EXPORTADORRow
        Inherits Global.System.Data.DataRow
        
        Private tableIMPORTADOR_EXPORTADOR As IMPORTADOR_EXPORTADORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIMPORTADOR_EXPORTADOR = CType(Me.Table,IMPORTADOR_EXPORTADORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FOLIO_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.FOLIO_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO INGRESO' in table 'IMPORTADOR EXPORTADOR' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.FOLIO_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_DEL_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE DEL BUQUE' in table 'IMPORTADOR EXPORTADOR' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FECHA_DE_ARRIBO_DE_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.FECHA_DE_ARRIBO_DE_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHA DE ARRIBO DE BUQUE' in table 'IMPORTADOR EXPORTADOR'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.FECHA_DE_ARRIBO_DE_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FECHA_ESTIMADA_DE_SALIDA_DE_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.FECHA_ESTIMADA_DE_SALIDA_DE_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHA ESTIMADA DE SALIDA DE BUQUE' in table 'IMPORTADOR EXPO"& _ 
                            "RTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.FECHA_ESTIMADA_DE_SALIDA_DE_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CONOCIMIENTO_MARITIMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.CONOCIMIENTO_MARITIMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONOCIMIENTO MARITIMO' in table 'IMPORTADOR EXPORTADOR' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.CONOCIMIENTO_MARITIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NUMERO_DE_BOOKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_BOOKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMERO DE BOOKING' in table 'IMPORTADOR EXPORTADOR' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_BOOKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PUERTO_ORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_ORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUERTO ORIGEN' in table 'IMPORTADOR EXPORTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_ORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PUERTO_DESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_DESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUERTO DESTINO' in table 'IMPORTADOR EXPORTADOR' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NUMERO_DE_VIAJE_DEL_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_VIAJE_DEL_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMERO DE VIAJE DEL BUQUE' in table 'IMPORTADOR EXPORTADOR' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_VIAJE_DEL_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PAIS_ORIGEN_() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.PAIS_ORIGEN_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIS ORIGEN ' in table 'IMPORTADOR EXPORTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.PAIS_ORIGEN_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PAIS_DESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.PAIS_DESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAIS DESTINO' in table 'IMPORTADOR EXPORTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.PAIS_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_DEL_IMPORTADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_IMPORTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE DEL IMPORTADOR' in table 'IMPORTADOR EXPORTADOR' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_IMPORTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_DEL_EXPORTADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_EXPORTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE DEL EXPORTADOR' in table 'IMPORTADOR EXPORTADOR' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_EXPORTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DIRECCION_() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.DIRECCION_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECCION ' in table 'IMPORTADOR EXPORTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.DIRECCION_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CIUDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.CIUDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIUDAD' in table 'IMPORTADOR EXPORTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.CIUDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFC' in table 'IMPORTADOR EXPORTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CODIGO_POSTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPORTADOR_EXPORTADOR.CODIGO_POSTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGO POSTAL' in table 'IMPORTADOR EXPORTADOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPORTADOR_EXPORTADOR.CODIGO_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENCABEZADORow() As ENCABEZADORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ENCABEZADO_IMPORTADOR EXPORTADOR")),ENCABEZADORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ENCABEZADO_IMPORTADOR EXPORTADOR"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFOLIO_INGRESONull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.FOLIO_INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFOLIO_INGRESONull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.FOLIO_INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOMBRE_DEL_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOMBRE_DEL_BUQUENull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFECHA_DE_ARRIBO_DE_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.FECHA_DE_ARRIBO_DE_BUQUEColumn)
        End Function
        
    End Class
    
End Class
