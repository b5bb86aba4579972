Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class DS_docfirma
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPORTADOR_EXPORTADORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFECHA_DE_ARRIBO_DE_BUQUENull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.FECHA_DE_ARRIBO_DE_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFECHA_ESTIMADA_DE_SALIDA_DE_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.FECHA_ESTIMADA_DE_SALIDA_DE_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFECHA_ESTIMADA_DE_SALIDA_DE_BUQUENull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.FECHA_ESTIMADA_DE_SALIDA_DE_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCONOCIMIENTO_MARITIMONull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.CONOCIMIENTO_MARITIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCONOCIMIENTO_MARITIMONull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.CONOCIMIENTO_MARITIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNUMERO_DE_BOOKINGNull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_BOOKINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNUMERO_DE_BOOKINGNull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_BOOKINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPUERTO_ORIGENNull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_ORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPUERTO_ORIGENNull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_ORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPUERTO_DESTINONull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_DESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPUERTO_DESTINONull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.PUERTO_DESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNUMERO_DE_VIAJE_DEL_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_VIAJE_DEL_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNUMERO_DE_VIAJE_DEL_BUQUENull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.NUMERO_DE_VIAJE_DEL_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPAIS_ORIGEN_Null() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.PAIS_ORIGEN_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPAIS_ORIGEN_Null()
            Me(Me.tableIMPORTADOR_EXPORTADOR.PAIS_ORIGEN_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPAIS_DESTINONull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.PAIS_DESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPAIS_DESTINONull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.PAIS_DESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOMBRE_DEL_IMPORTADORNull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_IMPORTADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOMBRE_DEL_IMPORTADORNull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_IMPORTADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOMBRE_DEL_EXPORTADORNull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_EXPORTADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOMBRE_DEL_EXPORTADORNull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.NOMBRE_DEL_EXPORTADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDIRECCION_Null() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.DIRECCION_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDIRECCION_Null()
            Me(Me.tableIMPORTADOR_EXPORTADOR.DIRECCION_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCIUDADNull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.CIUDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCIUDADNull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.CIUDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRFCNull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRFCNull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCODIGO_POSTALNull() As Boolean
            Return Me.IsNull(Me.tableIMPORTADOR_EXPORTADOR.CODIGO_POSTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCODIGO_POSTALNull()
            Me(Me.tableIMPORTADOR_EXPORTADOR.CODIGO_POSTALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TRASLADOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRASLADOS As TRASLADOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRASLADOS = CType(Me.Table,TRASLADOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FOLIO__DE_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRASLADOS.FOLIO__DE_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO  DE INGRESO' in table 'TRASLADOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRASLADOS.FOLIO__DE_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DESDE_EL_RECINTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRASLADOS.DESDE_EL_RECINTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESDE EL RECINTO' in table 'TRASLADOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRASLADOS.DESDE_EL_RECINTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HASTA_EL_RECINTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRASLADOS.HASTA_EL_RECINTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HASTA EL RECINTO' in table 'TRASLADOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRASLADOS.HASTA_EL_RECINTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENCABEZADORow() As ENCABEZADORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ENCABEZADO_TRASLADOS")),ENCABEZADORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ENCABEZADO_TRASLADOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFOLIO__DE_INGRESONull() As Boolean
            Return Me.IsNull(Me.tableTRASLADOS.FOLIO__DE_INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFOLIO__DE_INGRESONull()
            Me(Me.tableTRASLADOS.FOLIO__DE_INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDESDE_EL_RECINTONull() As Boolean
            Return Me.IsNull(Me.tableTRASLADOS.DESDE_EL_RECINTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDESDE_EL_RECINTONull()
            Me(Me.tableTRASLADOS.DESDE_EL_RECINTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHASTA_EL_RECINTONull() As Boolean
            Return Me.IsNull(Me.tableTRASLADOS.HASTA_EL_RECINTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHASTA_EL_RECINTONull()
            Me(Me.tableTRASLADOS.HASTA_EL_RECINTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AGENTE_ADUANALRow
        Inherits Global.System.Data.DataRow
        
        Private tableAGENTE_ADUANAL As AGENTE_ADUANALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAGENTE_ADUANAL = CType(Me.Table,AGENTE_ADUANALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FOLIO_DE_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGENTE_ADUANAL.FOLIO_DE_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO DE INGRESO' in table 'AGENTE ADUANAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGENTE_ADUANAL.FOLIO_DE_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_AGENTE_ADUANAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGENTE_ADUANAL.NOMBRE_AGENTE_ADUANALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE AGENTE ADUANAL' in table 'AGENTE ADUANAL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGENTE_ADUANAL.NOMBRE_AGENTE_ADUANALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PATENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGENTE_ADUANAL.PATENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PATENTE' in table 'AGENTE ADUANAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGENTE_ADUANAL.PATENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RFC_AGENTE_ADUANAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGENTE_ADUANAL.RFC_AGENTE_ADUANALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFC AGENTE ADUANAL' in table 'AGENTE ADUANAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGENTE_ADUANAL.RFC_AGENTE_ADUANALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property REPRESENTANTE_AGENTE_ADUANAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGENTE_ADUANAL.REPRESENTANTE_AGENTE_ADUANALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REPRESENTANTE AGENTE ADUANAL' in table 'AGENTE ADUANAL' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGENTE_ADUANAL.REPRESENTANTE_AGENTE_ADUANALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENCABEZADORow() As ENCABEZADORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ENCABEZADO_AGENTE ADUANAL")),ENCABEZADORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ENCABEZADO_AGENTE ADUANAL"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFOLIO_DE_INGRESONull() As Boolean
            Return Me.IsNull(Me.tableAGENTE_ADUANAL.FOLIO_DE_INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFOLIO_DE_INGRESONull()
            Me(Me.tableAGENTE_ADUANAL.FOLIO_DE_INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOMBRE_AGENTE_ADUANALNull() As Boolean
            Return Me.IsNull(Me.tableAGENTE_ADUANAL.NOMBRE_AGENTE_ADUANALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOMBRE_AGENTE_ADUANALNull()
            Me(Me.tableAGENTE_ADUANAL.NOMBRE_AGENTE_ADUANALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPATENTENull() As Boolean
            Return Me.IsNull(Me.tableAGENTE_ADUANAL.PATENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPATENTENull()
            Me(Me.tableAGENTE_ADUANAL.PATENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRFC_AGENTE_ADUANALNull() As Boolean
            Return Me.IsNull(Me.tableAGENTE_ADUANAL.RFC_AGENTE_ADUANALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRFC_AGENTE_ADUANALNull()
            Me(Me.tableAGENTE_ADUANAL.RFC_AGENTE_ADUANALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsREPRESENTANTE_AGENTE_ADUANALNull() As Boolean
            Return Me.IsNull(Me.tableAGENTE_ADUANAL.REPRESENTANTE_AGENTE_ADUANALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetREPRESENTANTE_AGENTE_ADUANALNull()
            Me(Me.tableAGENTE_ADUANAL.REPRESENTANTE_AGENTE_ADUANALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class AUTORIZACION_RECINTORow
        Inherits Global.System.Data.DataRow
        
        Private tableAUTORIZACION_RECINTO As AUTORIZACION_RECINTODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAUTORIZACION_RECINTO = CType(Me.Table,AUTORIZACION_RECINTODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FOLIO_DE_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAUTORIZACION_RECINTO.FOLIO_DE_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO DE INGRESO' in table 'AUTORIZACION RECINTO' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAUTORIZACION_RECINTO.FOLIO_DE_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AUTORIZADA_POR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAUTORIZACION_RECINTO.AUTORIZADA_PORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUTORIZADA POR' in table 'AUTORIZACION RECINTO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAUTORIZACION_RECINTO.AUTORIZADA_PORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENCABEZADORow() As ENCABEZADORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ENCABEZADO_AUTORIZACION RECINTO")),ENCABEZADORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ENCABEZADO_AUTORIZACION RECINTO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFOLIO_DE_INGRESONull() As Boolean
            Return Me.IsNull(Me.tableAUTORIZACION_RECINTO.FOLIO_DE_INGRESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFOLIO_DE_INGRESONull()
            Me(Me.tableAUTORIZACION_RECINTO.FOLIO_DE_INGRESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAUTORIZADA_PORNull() As Boolean
            Return Me.IsNull(Me.tableAUTORIZACION_RECINTO.AUTORIZADA_PORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAUTORIZADA_PORNull()
            Me(Me.tableAUTORIZACION_RECINTO.AUTORIZADA_PORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class DATOS_VEHICULORow
        Inherits Global.System.Data.DataRow
        
        Private tableDATOS_VEHICULO As DATOS_VEHICULODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDATOS_VEHICULO = CType(Me.Table,DATOS_VEHICULODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DATOS_DELVEHICULO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATOS_VEHICULO.DATOS_DELVEHICULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATOS DELVEHICULO' in table 'DATOS VEHICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATOS_VEHICULO.DATOS_DELVEHICULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LINEA_TRANSPORTISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATOS_VEHICULO.LINEA_TRANSPORTISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINEA TRANSPORTISTA' in table 'DATOS VEHICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATOS_VEHICULO.LINEA_TRANSPORTISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_DELCHOFER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATOS_VEHICULO.NOMBRE_DELCHOFERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE DELCHOFER' in table 'DATOS VEHICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATOS_VEHICULO.NOMBRE_DELCHOFERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PLACAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATOS_VEHICULO.PLACASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACAS' in table 'DATOS VEHICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATOS_VEHICULO.PLACASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NO_ECONOMICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATOS_VEHICULO.NO_ECONOMICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO ECONOMICO' in table 'DATOS VEHICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATOS_VEHICULO.NO_ECONOMICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NO_LICENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATOS_VEHICULO.NO_LICENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO LICENCIA' in table 'DATOS VEHICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATOS_VEHICULO.NO_LICENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FOLIO_DE_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATOS_VEHICULO.FOLIO_DE_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO DE INGRESO' in table 'DATOS VEHICULO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATOS_VEHICULO.FOLIO_DE_INGRESOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
