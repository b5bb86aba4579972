Partial Public Class DS_EdiControl
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPEXPEMISORRECEPTORRow
        Inherits Global.System.Data.DataRow
        
        Private tableIMPEXPEMISORRECEPTOR As IMPEXPEMISORRECEPTORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FILA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FILAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FILA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.FILAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLUMNA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.COLUMNAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COLUMNA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.COLUMNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIVEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NIVELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIVEL' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.NIVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIBI_APIVER() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.RECIBI_APIVERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RECIBI_APIVER' de la tabla 'IMPEXPEMISORRECEPTOR' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.RECIBI_APIVERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTREGUE_AADUANAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ENTREGUE_AADUANALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ENTREGUE_AADUANAL' de la tabla 'IMPEXPEMISORRECEPTOR' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ENTREGUE_AADUANALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATOS_VEHICULO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.DATOS_VEHICULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DATOS_VEHICULO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.DATOS_VEHICULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINEA_TRANSPORTISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.LINEA_TRANSPORTISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LINEA_TRANSPORTISTA' de la tabla 'IMPEXPEMISORRECEPTOR' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.LINEA_TRANSPORTISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_CHOFER() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_CHOFERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_CHOFER' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_CHOFERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PLACASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PLACAS' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.PLACASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NO_ECONOMICO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NO_ECONOMICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NO_ECONOMICO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.NO_ECONOMICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NO_LICENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NO_LICENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NO_LICENCIA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.NO_LICENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_PAIS_DESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PAIS_DESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_PAIS_DESTINO' de la tabla 'IMPEXPEMISORRECEPTOR' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PAIS_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_CP' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_CP' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA_SOLICITUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_SOLICITUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_SOLICITUD' de la tabla 'IMPEXPEMISORRECEPTOR' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_SOLICITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PEDIMENTO23() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PEDIMENTO23' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PEDIMENTO34() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PEDIMENTO34' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMP_FECHA_ETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_FECHA_ETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_FECHA_ETA' de la tabla 'IMPEXPEMISORRECEPTOR' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_FECHA_ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGIMEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGIMEN' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGIMEN_IMPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMEN_IMPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGIMEN_IMPO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMEN_IMPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_PUERTO_DESCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_PUERTO_DESCARGA' de la tabla 'IMPEXPEMISORRECEPTOR' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_DESTINO_FINAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DESTINO_FINALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_DESTINO_FINAL' de la tabla 'IMPEXPEMISORRECEPTOR' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DESTINO_FINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SELLODIGITAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.SELLODIGITALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SELLODIGITAL' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.SELLODIGITALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPOR' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXPOR' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FOLIO_INGRESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FOLIO_INGRESO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA_EMISION() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_EMISION' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART23() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART23' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART15() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART15' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART34() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART34' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART10() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART10' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANT_CLASE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.CANT_CLASEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANT_CLASE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.CANT_CLASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTENIDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.CONTENIDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTENIDO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.CONTENIDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART34_PEDIMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART34_PEDIMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ART34_PEDIMENTO' de la tabla 'IMPEXPEMISORRECEPTOR' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART34_PEDIMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGENCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AGENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGENCIA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.AGENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_BUQUENull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_BUQUENull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_CONOCIMIENTO_MARITIMONull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_CONOCIMIENTO_MARITIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_CONOCIMIENTO_MARITIMONull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CONOCIMIENTO_MARITIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_PUERTO_ORIGENNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_PUERTO_ORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_PUERTO_ORIGENNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PUERTO_ORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_PAIS_ORIGENNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_PAIS_ORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMP_PAIS_ORIGENNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_PAIS_ORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPORTADORNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMPORTADORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPORTADORNull()
            Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORTADORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMP_DIRECCIONNull() As Boolean
            Return Me.IsNull(Me.tableIMPEXPEMISORRECEPTOR.IMP_DIRECCIONColumn)
        End Function
        
    End Class
    
End Class
