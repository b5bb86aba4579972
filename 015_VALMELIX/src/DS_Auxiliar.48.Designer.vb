Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ACTAPLANEACIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIEMPO_TENTA_ZARPENull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.TIEMPO_TENTA_ZARPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIEMPO_TENTA_ZARPENull()
            Me(Me.tableACTAPLANEACION.TIEMPO_TENTA_ZARPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVACIONESNull()
            Me(Me.tableACTAPLANEACION.OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_API_OPERACIONESNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FIRMA_API_OPERACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_API_OPERACIONESNull()
            Me(Me.tableACTAPLANEACION.FIRMA_API_OPERACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_RECINTO_FISCALIZADONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FIRMA_RECINTO_FISCALIZADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_RECINTO_FISCALIZADONull()
            Me(Me.tableACTAPLANEACION.FIRMA_RECINTO_FISCALIZADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_AGENCIA_NAVIERANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FIRMA_AGENCIA_NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_AGENCIA_NAVIERANull()
            Me(Me.tableACTAPLANEACION.FIRMA_AGENCIA_NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_MANIOBRISTASNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FIRMA_MANIOBRISTASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_MANIOBRISTASNull()
            Me(Me.tableACTAPLANEACION.FIRMA_MANIOBRISTASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_AGENTES_ADUANALESNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FIRMA_AGENTES_ADUANALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_AGENTES_ADUANALESNull()
            Me(Me.tableACTAPLANEACION.FIRMA_AGENTES_ADUANALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEC_ELABORACIONNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.FEC_ELABORACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEC_ELABORACIONNull()
            Me(Me.tableACTAPLANEACION.FEC_ELABORACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPASAJEROSNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION.PASAJEROSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPASAJEROSNull()
            Me(Me.tableACTAPLANEACION.PASAJEROSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetACTAPLANEACION_CARGARows() As ACTAPLANEACION_CARGARow()
            If (Me.Table.ChildRelations("FK_ACTAPLANEACION_ACTAPLANEACION_CARGA") Is Nothing) Then
                Return New ACTAPLANEACION_CARGARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ACTAPLANEACION_ACTAPLANEACION_CARGA")),ACTAPLANEACION_CARGARow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ACTAPLANEACION_CARGARow
        Inherits Global.System.Data.DataRow
        
        Private tableACTAPLANEACION_CARGA As ACTAPLANEACION_CARGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableACTAPLANEACION_CARGA = CType(Me.Table,ACTAPLANEACION_CARGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'ACTAPLANEACION_CARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRA' de la tabla 'ACTAPLANEACION_CARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUERTO' de la tabla 'ACTAPLANEACION_CARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MANIOBRISTA' de la tabla 'ACTAPLANEACION_CARGA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.PRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PRODUCTO' de la tabla 'ACTAPLANEACION_CARGA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.PRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'ACTAPLANEACION_CARGA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMBALAJE' de la tabla 'ACTAPLANEACION_CARGA' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.TONELADASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'ACTAPLANEACION_CARGA' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AREA_ASIGNADA() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTAPLANEACION_CARGA.AREA_ASIGNADAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AREA_ASIGNADA' de la tabla 'ACTAPLANEACION_CARGA' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACTAPLANEACION_CARGA.AREA_ASIGNADAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTAPLANEACIONRow() As ACTAPLANEACIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ACTAPLANEACION_ACTAPLANEACION_CARGA")),ACTAPLANEACIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ACTAPLANEACION_ACTAPLANEACION_CARGA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableACTAPLANEACION_CARGA.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANIOBRANull()
            Me(Me.tableACTAPLANEACION_CARGA.MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUERTONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUERTONull()
            Me(Me.tableACTAPLANEACION_CARGA.PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANIOBRISTANull()
            Me(Me.tableACTAPLANEACION_CARGA.MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.PRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRODUCTONull()
            Me(Me.tableACTAPLANEACION_CARGA.PRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableACTAPLANEACION_CARGA.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMBALAJENull()
            Me(Me.tableACTAPLANEACION_CARGA.EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableACTAPLANEACION_CARGA.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAREA_ASIGNADANull() As Boolean
            Return Me.IsNull(Me.tableACTAPLANEACION_CARGA.AREA_ASIGNADAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAREA_ASIGNADANull()
            Me(Me.tableACTAPLANEACION_CARGA.AREA_ASIGNADAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RECINTOSIMPORow
        Inherits Global.System.Data.DataRow
        
        Private tableRECINTOSIMPO As RECINTOSIMPODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRECINTOSIMPO = CType(Me.Table,RECINTOSIMPODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOSIMPO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'RECINTOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOSIMPO.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOSIMPO.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'RECINTOSIMPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOSIMPO.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableRECINTOSIMPO.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableRECINTOSIMPO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableRECINTOSIMPO.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableRECINTOSIMPO.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RECINTOSEXPORow
        Inherits Global.System.Data.DataRow
        
        Private tableRECINTOSEXPO As RECINTOSEXPODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRECINTOSEXPO = CType(Me.Table,RECINTOSEXPODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOSEXPO.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'RECINTOSEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOSEXPO.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECINTOSEXPO.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'RECINTOSEXPO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECINTOSEXPO.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableRECINTOSEXPO.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableRECINTOSEXPO.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableRECINTOSEXPO.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableRECINTOSEXPO.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARCHIVOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableARCHIVOS As ARCHIVOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARCHIVOS = CType(Me.Table,ARCHIVOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHIVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.ARCHIVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ARCHIVO' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.ARCHIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LONGITUD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.LONGITUDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LONGITUD' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.LONGITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONSTANCIAEXPEDIENTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONSTANCIAEXPEDIENTE' de la tabla 'ARCHIVOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSPORTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.TRANSPORTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANSPORTE' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.TRANSPORTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREALTA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.PREALTAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PREALTA' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.PREALTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.LOCALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LOCAL' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.LOCALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableARCHIVOS.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.ARCHIVOColumn)
        End Function
        
    End Class
    
End Class
