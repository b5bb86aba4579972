Option Strict Off
Option Explicit On

Partial Public Class DS_Fondeados
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SEL_ALMACENAJERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFINTOLERANCIANull()
            Me(Me.tableSEL_ALMACENAJE.FFINTOLERANCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMONull()
            Me(Me.tableSEL_ALMACENAJE.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMACENAJENull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.ALMACENAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMACENAJENull()
            Me(Me.tableSEL_ALMACENAJE.ALMACENAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMTAR1Null() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.ALMTAR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMTAR1Null()
            Me(Me.tableSEL_ALMACENAJE.ALMTAR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMTAR2Null() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.ALMTAR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMTAR2Null()
            Me(Me.tableSEL_ALMACENAJE.ALMTAR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMTAR3Null() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.ALMTAR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMTAR3Null()
            Me(Me.tableSEL_ALMACENAJE.ALMTAR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMDIAS1Null() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.ALMDIAS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMDIAS1Null()
            Me(Me.tableSEL_ALMACENAJE.ALMDIAS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMDIAS2Null() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.ALMDIAS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMDIAS2Null()
            Me(Me.tableSEL_ALMACENAJE.ALMDIAS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMDIAS3Null() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.ALMDIAS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMDIAS3Null()
            Me(Me.tableSEL_ALMACENAJE.ALMDIAS3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCUENTONull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.DESCUENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCUENTONull()
            Me(Me.tableSEL_ALMACENAJE.DESCUENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableSEL_ALMACENAJE.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMPUERTONull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.NOMPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMPUERTONull()
            Me(Me.tableSEL_ALMACENAJE.NOMPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMTIPOALMACENAJENull() As Boolean
            Return Me.IsNull(Me.tableSEL_ALMACENAJE.NOMTIPOALMACENAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMTIPOALMACENAJENull()
            Me(Me.tableSEL_ALMACENAJE.NOMTIPOALMACENAJEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SEL_FACTURAS_ALMRow
        Inherits Global.System.Data.DataRow
        
        Private tableSEL_FACTURAS_ALM As SEL_FACTURAS_ALMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSEL_FACTURAS_ALM = CType(Me.Table,SEL_FACTURAS_ALMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.TIPOMANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPOMANIOBRA' de la tabla 'SEL_FACTURAS_ALM' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.TIPOMANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDMCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.IDMCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDMCIA' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.IDMCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTDAMCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.PTDAMCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PTDAMCIA' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.PTDAMCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.FACTURAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FACTURA' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.MONTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MONTO' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.MONTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTOCOBRADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.MONTOCOBRADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MONTOCOBRADO' de la tabla 'SEL_FACTURAS_ALM' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.MONTOCOBRADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.FECHAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMDIAS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMDIAS1' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMDIAS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMDIAS2' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALMDIAS3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALMDIAS3' de la tabla 'SEL_FACTURAS_ALM' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableSEL_FACTURAS_ALM.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPOMANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.TIPOMANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPOMANIOBRANull()
            Me(Me.tableSEL_FACTURAS_ALM.TIPOMANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTONull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTONull()
            Me(Me.tableSEL_FACTURAS_ALM.PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDMCIANull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.IDMCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDMCIANull()
            Me(Me.tableSEL_FACTURAS_ALM.IDMCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTDAMCIANull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.PTDAMCIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTDAMCIANull()
            Me(Me.tableSEL_FACTURAS_ALM.PTDAMCIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFACTURANull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFACTURANull()
            Me(Me.tableSEL_FACTURAS_ALM.FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONTONull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.MONTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONTONull()
            Me(Me.tableSEL_FACTURAS_ALM.MONTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONTOCOBRADONull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.MONTOCOBRADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONTOCOBRADONull()
            Me(Me.tableSEL_FACTURAS_ALM.MONTOCOBRADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHANull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.FECHAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHANull()
            Me(Me.tableSEL_FACTURAS_ALM.FECHAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableSEL_FACTURAS_ALM.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMDIAS1Null() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.ALMDIAS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMDIAS1Null()
            Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMDIAS2Null() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.ALMDIAS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMDIAS2Null()
            Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALMDIAS3Null() As Boolean
            Return Me.IsNull(Me.tableSEL_FACTURAS_ALM.ALMDIAS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALMDIAS3Null()
            Me(Me.tableSEL_FACTURAS_ALM.ALMDIAS3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CONOCIMIENTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONOCIMIENTOS As CONOCIMIENTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONOCIMIENTOS = CType(Me.Table,CONOCIMIENTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONOCIMIENTOS.VIAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VIAJE' de la tabla 'CONOCIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONOCIMIENTOS.VIAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONOCIMIENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONOCIMIENTOS.CONOCIMIENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONOCIMIENTO' de la tabla 'CONOCIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONOCIMIENTOS.CONOCIMIENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INTERES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONOCIMIENTOS.INTERESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INTERES' de la tabla 'CONOCIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONOCIMIENTOS.INTERESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONOCIMIENTOS.IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'CONOCIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONOCIMIENTOS.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONOCIMIENTOS.SUBTOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SUBTOTAL' de la tabla 'CONOCIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONOCIMIENTOS.SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCUENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONOCIMIENTOS.DESCUENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCUENTO' de la tabla 'CONOCIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONOCIMIENTOS.DESCUENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONOCIMIENTOS.TOTALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TOTAL' de la tabla 'CONOCIMIENTOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONOCIMIENTOS.TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIAJENull() As Boolean
            Return Me.IsNull(Me.tableCONOCIMIENTOS.VIAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIAJENull()
            Me(Me.tableCONOCIMIENTOS.VIAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONOCIMIENTONull() As Boolean
            Return Me.IsNull(Me.tableCONOCIMIENTOS.CONOCIMIENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONOCIMIENTONull()
            Me(Me.tableCONOCIMIENTOS.CONOCIMIENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINTERESNull() As Boolean
            Return Me.IsNull(Me.tableCONOCIMIENTOS.INTERESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINTERESNull()
            Me(Me.tableCONOCIMIENTOS.INTERESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableCONOCIMIENTOS.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableCONOCIMIENTOS.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tableCONOCIMIENTOS.SUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALNull()
            Me(Me.tableCONOCIMIENTOS.SUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCUENTONull() As Boolean
            Return Me.IsNull(Me.tableCONOCIMIENTOS.DESCUENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCUENTONull()
            Me(Me.tableCONOCIMIENTOS.DESCUENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
