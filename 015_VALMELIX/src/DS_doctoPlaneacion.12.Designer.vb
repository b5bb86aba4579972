Option Strict Off
Option Explicit On

Partial Public Class DS_doctoPlaneacion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONTENEDORESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableCONTENEDORES.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCONTENEDORES.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_AREANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.NOMBRE_AREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_AREANull()
            Me(Me.tableCONTENEDORES.NOMBRE_AREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_PRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.NOMBRE_PRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_PRODUCTONull()
            Me(Me.tableCONTENEDORES.NOMBRE_PRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_PUERTONull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.NOMBRE_PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_PUERTONull()
            Me(Me.tableCONTENEDORES.NOMBRE_PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_MANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableCONTENEDORES.NOMBRE_MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_MANIOBRISTANull()
            Me(Me.tableCONTENEDORES.NOMBRE_MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCONTENEDORESIMOSRows() As CONTENEDORESIMOSRow()
            If (Me.Table.ChildRelations("CONTENEDORES_CONTENEDORESIMOS") Is Nothing) Then
                Return New CONTENEDORESIMOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CONTENEDORES_CONTENEDORESIMOS")),CONTENEDORESIMOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CARGASURow
        Inherits Global.System.Data.DataRow
        
        Private tableCARGASU As CARGASUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCARGASU = CType(Me.Table,CARGASUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NIDEMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEMBALAJE' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NIDEMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NIDPRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPRODUCTO' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NIDPRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NIDPUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDPUERTO' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NIDPUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.TONELADASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_AREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NOMBRE_AREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_AREA' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NOMBRE_AREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_EMBALAJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NOMBRE_EMBALAJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_EMBALAJE' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NOMBRE_EMBALAJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_PRODUCTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NOMBRE_PRODUCTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_PRODUCTO' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NOMBRE_PRODUCTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_PUERTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NOMBRE_PUERTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_PUERTO' de la tabla 'CARGASU' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NOMBRE_PUERTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCARGASU.NOMBRE_MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_MANIOBRISTA' de la tabla 'CARGASU' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCARGASU.NOMBRE_MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaneacionRow() As PlaneacionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Planeacion_CARGASU")),PlaneacionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Planeacion_CARGASU"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDAREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NIDAREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDAREANull()
            Me(Me.tableCARGASU.NIDAREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NIDEMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEMBALAJENull()
            Me(Me.tableCARGASU.NIDEMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NIDPRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPRODUCTONull()
            Me(Me.tableCARGASU.NIDPRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDPUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NIDPUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDPUERTONull()
            Me(Me.tableCARGASU.NIDPUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCARGASU.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSNull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.GANCHOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSNull()
            Me(Me.tableCARGASU.GANCHOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.TIPO_MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MANIOBRANull()
            Me(Me.tableCARGASU.TIPO_MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableCARGASU.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableCARGASU.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_AREANull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NOMBRE_AREAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_AREANull()
            Me(Me.tableCARGASU.NOMBRE_AREAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_EMBALAJENull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NOMBRE_EMBALAJEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_EMBALAJENull()
            Me(Me.tableCARGASU.NOMBRE_EMBALAJEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_PRODUCTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NOMBRE_PRODUCTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_PRODUCTONull()
            Me(Me.tableCARGASU.NOMBRE_PRODUCTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_PUERTONull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NOMBRE_PUERTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_PUERTONull()
            Me(Me.tableCARGASU.NOMBRE_PUERTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_MANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableCARGASU.NOMBRE_MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_MANIOBRISTANull()
            Me(Me.tableCARGASU.NOMBRE_MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCARGASUELTAIMOSRows() As CARGASUELTAIMOSRow()
            If (Me.Table.ChildRelations("CARGASU_CARGASUELTAIMOS") Is Nothing) Then
                Return New CARGASUELTAIMOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CARGASU_CARGASUELTAIMOS")),CARGASUELTAIMOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MANIOBRISTASRow
        Inherits Global.System.Data.DataRow
        
        Private tableMANIOBRISTAS As MANIOBRISTASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMANIOBRISTAS = CType(Me.Table,MANIOBRISTASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTAS.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTAS.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTAS.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'MANIOBRISTAS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTAS.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTAS.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTAS.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMANIOBRISTAS.NOMBRE_MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_MANIOBRISTA' de la tabla 'MANIOBRISTAS' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMANIOBRISTAS.NOMBRE_MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaneacionRow() As PlaneacionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Planeacion_MANIOBRISTAS")),PlaneacionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Planeacion_MANIOBRISTAS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTAS.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableMANIOBRISTAS.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTAS.TIPO_MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MANIOBRANull()
            Me(Me.tableMANIOBRISTAS.TIPO_MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTAS.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableMANIOBRISTAS.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_MANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableMANIOBRISTAS.NOMBRE_MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_MANIOBRISTANull()
            Me(Me.tableMANIOBRISTAS.NOMBRE_MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AGADUANALRow
        Inherits Global.System.Data.DataRow
        
        Private tableAGADUANAL As AGADUANALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAGADUANAL = CType(Me.Table,AGADUANALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAGADUANAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGADUANAL.NIDAGADUANALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAGADUANAL' de la tabla 'AGADUANAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGADUANAL.NIDAGADUANALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGADUANAL.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'AGADUANAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGADUANAL.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGADUANAL.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AGADUANAL' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGADUANAL.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_AGENTEADUANAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGADUANAL.NOMBRE_AGENTEADUANALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_AGENTEADUANAL' de la tabla 'AGADUANAL' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGADUANAL.NOMBRE_AGENTEADUANALColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
