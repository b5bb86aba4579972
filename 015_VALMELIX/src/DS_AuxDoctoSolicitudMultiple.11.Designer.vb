Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOLMULTIPLEALMACENRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.Nombre_AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre_Area' de la tabla 'SOLMULTIPLEALMACEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.Nombre_AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_Muelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.Nombre_MuelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre_Muelle' de la tabla 'SOLMULTIPLEALMACEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.Nombre_MuelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre_Maniobrista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.Nombre_ManiobristaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre_Maniobrista' de la tabla 'SOLMULTIPLEALMACEN' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.Nombre_ManiobristaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Procesado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLEALMACEN.ProcesadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Procesado' de la tabla 'SOLMULTIPLEALMACEN' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLEALMACEN.ProcesadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidPadreNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.NidPadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidPadreNull()
            Me(Me.tableSOLMULTIPLEALMACEN.NidPadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.PtdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableSOLMULTIPLEALMACEN.PtdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_MovNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.Tipo_MovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_MovNull()
            Me(Me.tableSOLMULTIPLEALMACEN.Tipo_MovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCve_ConceptoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.Cve_ConceptoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCve_ConceptoNull()
            Me(Me.tableSOLMULTIPLEALMACEN.Cve_ConceptoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_MovNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.Numero_MovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_MovNull()
            Me(Me.tableSOLMULTIPLEALMACEN.Numero_MovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableSOLMULTIPLEALMACEN.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPesoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.PesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPesoNull()
            Me(Me.tableSOLMULTIPLEALMACEN.PesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.AlmacenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlmacenNull()
            Me(Me.tableSOLMULTIPLEALMACEN.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableSOLMULTIPLEALMACEN.AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMuelleNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.MuelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMuelleNull()
            Me(Me.tableSOLMULTIPLEALMACEN.MuelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsManiobristaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.ManiobristaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetManiobristaNull()
            Me(Me.tableSOLMULTIPLEALMACEN.ManiobristaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_AlmacenNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.Nombre_AlmacenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_AlmacenNull()
            Me(Me.tableSOLMULTIPLEALMACEN.Nombre_AlmacenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_AreaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.Nombre_AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_AreaNull()
            Me(Me.tableSOLMULTIPLEALMACEN.Nombre_AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_MuelleNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.Nombre_MuelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_MuelleNull()
            Me(Me.tableSOLMULTIPLEALMACEN.Nombre_MuelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombre_ManiobristaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.Nombre_ManiobristaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombre_ManiobristaNull()
            Me(Me.tableSOLMULTIPLEALMACEN.Nombre_ManiobristaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcesadoNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLEALMACEN.ProcesadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcesadoNull()
            Me(Me.tableSOLMULTIPLEALMACEN.ProcesadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SOLMULTIPLERECTIFICARow
        Inherits Global.System.Data.DataRow
        
        Private tableSOLMULTIPLERECTIFICA As SOLMULTIPLERECTIFICADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSOLMULTIPLERECTIFICA = CType(Me.Table,SOLMULTIPLERECTIFICADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NidPadre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLERECTIFICA.NidPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NidPadre' de la tabla 'SOLMULTIPLERECTIFICA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLERECTIFICA.NidPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ptda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLERECTIFICA.PtdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ptda' de la tabla 'SOLMULTIPLERECTIFICA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLERECTIFICA.PtdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha_rec() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLERECTIFICA.Fecha_recColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_rec' de la tabla 'SOLMULTIPLERECTIFICA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLERECTIFICA.Fecha_recColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLERECTIFICA.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SOLMULTIPLERECTIFICA' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLERECTIFICA.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Info_original() As String
            Get
                Try 
                    Return CType(Me(Me.tableSOLMULTIPLERECTIFICA.Info_originalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Info_original' de la tabla 'SOLMULTIPLERECTIFICA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSOLMULTIPLERECTIFICA.Info_originalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNidPadreNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLERECTIFICA.NidPadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNidPadreNull()
            Me(Me.tableSOLMULTIPLERECTIFICA.NidPadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtdaNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLERECTIFICA.PtdaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtdaNull()
            Me(Me.tableSOLMULTIPLERECTIFICA.PtdaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecha_recNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLERECTIFICA.Fecha_recColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecha_recNull()
            Me(Me.tableSOLMULTIPLERECTIFICA.Fecha_recColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLERECTIFICA.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSOLMULTIPLERECTIFICA.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInfo_originalNull() As Boolean
            Return Me.IsNull(Me.tableSOLMULTIPLERECTIFICA.Info_originalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInfo_originalNull()
            Me(Me.tableSOLMULTIPLERECTIFICA.Info_originalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IMPEXPEMISORRECEPTORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIMPEXPEMISORRECEPTOR = CType(Me.Table,IMPEXPEMISORRECEPTORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_BUQUE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_CONOCIMIENTO_MARITIMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CONOCIMIENTO_MARITIMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_CONOCIMIENTO_MARITIMO' de la tabla 'IMPEXPEMISORRECEPTO"& _ 
                            "R' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CONOCIMIENTO_MARITIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_PUERTO_ORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PUERTO_ORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_PUERTO_ORIGEN' de la tabla 'IMPEXPEMISORRECEPTOR' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PUERTO_ORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_PAIS_ORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PAIS_ORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_PAIS_ORIGEN' de la tabla 'IMPEXPEMISORRECEPTOR' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PAIS_ORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPORTADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPORTADOR' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_DIRECCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_DIRECCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_DIRECCION' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_DIRECCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_CIUDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CIUDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_CIUDAD' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CIUDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_RFC' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_REG() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_REGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_REG' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_REGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_VIAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_VIAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_VIAJE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_VIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_BUQUE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_NOBOOKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_NOBOOKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_NOBOOKING' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_NOBOOKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_PUERTO_DESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_PUERTO_DESTINO' de la tabla 'IMPEXPEMISORRECEPTOR' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPORTADOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPORTADOR' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_DIRECCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DIRECCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_DIRECCION' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DIRECCIONColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
