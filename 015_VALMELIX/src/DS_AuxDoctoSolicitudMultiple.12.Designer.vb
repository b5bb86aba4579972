Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoSolicitudMultiple
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPEXPEMISORRECEPTORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_CIUDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CIUDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_CIUDAD' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CIUDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_RFC' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_FECHA_ETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_FECHA_ETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_FECHA_ETA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_FECHA_ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_REG() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_REGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_REG' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_REGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXP_VIAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_VIAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_VIAJE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_VIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ER_DESDE_REC_FISCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ER_DESDE_REC_FISCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ER_DESDE_REC_FISCA' de la tabla 'IMPEXPEMISORRECEPTOR' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ER_DESDE_REC_FISCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ER_HASTA_REC_FISCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ER_HASTA_REC_FISCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ER_HASTA_REC_FISCA' de la tabla 'IMPEXPEMISORRECEPTOR' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ER_HASTA_REC_FISCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_AUTORIZA() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_AUTORIZAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_AUTORIZA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_AUTORIZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AA_NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AA_NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AA_NOMBRE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.AA_NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PATENTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PATENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PATENTE' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.PATENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AA_RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AA_RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AA_RFC' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.AA_RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AA_REPRESENTANTE_LEGAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AA_REPRESENTANTE_LEGALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AA_REPRESENTANTE_LEGAL' de la tabla 'IMPEXPEMISORRECEPTOR'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.AA_REPRESENTANTE_LEGALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMACEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ALMACENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMACEN' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.ALMACENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.TRAMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRAMO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMPEXPEMISORRECEPTOR.TRAMOColumn) = value
            End Set
        End Property
        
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RECIBI_APIVER' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ENTREGUE_AADUANAL' de la tabla 'IMPEXPEMISORRECEPTOR' es D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DATOS_VEHICULO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LINEA_TRANSPORTISTA' de la tabla 'IMPEXPEMISORRECEPTOR' es D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_CHOFER' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NO_ECONOMICO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NO_LICENCIA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_PAIS_DESTINO' de la tabla 'IMPEXPEMISORRECEPTOR' es DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA_SOLICITUD' de la tabla 'IMPEXPEMISORRECEPTOR' es DBN"& _ 
                            "ull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PEDIMENTO23' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PEDIMENTO34' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMP_FECHA_ETA' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGIMEN_IMPO' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_PUERTO_DESCARGA' de la tabla 'IMPEXPEMISORRECEPTOR' es"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EXP_DESTINO_FINAL' de la tabla 'IMPEXPEMISORRECEPTOR' es D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SELLODIGITAL' de la tabla 'IMPEXPEMISORRECEPTOR' es DBNull"& _ 
                            ".", e)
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

    End Class
    
End Class
