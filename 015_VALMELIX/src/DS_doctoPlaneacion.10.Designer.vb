Partial Public Class DS_doctoPlaneacion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlaneacionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_CANTIDAD_CAMIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaneacion.IMPO_CANTIDAD_CAMIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_CANTIDAD_CAMIONES' de la tabla 'Planeacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaneacion.IMPO_CANTIDAD_CAMIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_CANTIDAD_FFCC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaneacion.IMPO_CANTIDAD_FFCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_CANTIDAD_FFCC' de la tabla 'Planeacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaneacion.IMPO_CANTIDAD_FFCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_GANCHOSTOTALES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaneacion.IMPO_GANCHOSTOTALESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_GANCHOSTOTALES' de la tabla 'Planeacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaneacion.IMPO_GANCHOSTOTALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPO_TONELADASTOTALES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaneacion.IMPO_TONELADASTOTALESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IMPO_TONELADASTOTALES' de la tabla 'Planeacion' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaneacion.IMPO_TONELADASTOTALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tablePlaneacion.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHA_CREACIONNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.FECHA_CREACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHA_CREACIONNull()
            Me(Me.tablePlaneacion.FECHA_CREACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMISORNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.EMISORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMISORNull()
            Me(Me.tablePlaneacion.EMISORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATRAQUEPOSIBLENull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.FATRAQUEPOSIBLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATRAQUEPOSIBLENull()
            Me(Me.tablePlaneacion.FATRAQUEPOSIBLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFINOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.FFINOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFINOPERACIONNull()
            Me(Me.tablePlaneacion.FFINOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGANCHOSTOTALESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.GANCHOSTOTALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGANCHOSTOTALESNull()
            Me(Me.tablePlaneacion.GANCHOSTOTALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNAVIERANull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.NIDNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNAVIERANull()
            Me(Me.tablePlaneacion.NIDNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDVIAJESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.NIDVIAJESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDVIAJESNull()
            Me(Me.tablePlaneacion.NIDVIAJESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVACIONESNull()
            Me(Me.tablePlaneacion.OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCT_CAMIONESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.PCT_CAMIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCT_CAMIONESNull()
            Me(Me.tablePlaneacion.PCT_CAMIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCT_FFCCNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.PCT_FFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCT_FFCCNull()
            Me(Me.tablePlaneacion.PCT_FFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASTOTALESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.TONELADASTOTALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASTOTALESNull()
            Me(Me.tablePlaneacion.TONELADASTOTALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFINICIOOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.FINICIOOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFINICIOOPERACIONNull()
            Me(Me.tablePlaneacion.FINICIOOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCT_ALMACENNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.PCT_ALMACENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCT_ALMACENNull()
            Me(Me.tablePlaneacion.PCT_ALMACENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_OBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_OBSERVACIONESNull()
            Me(Me.tablePlaneacion.IMPO_OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_FINICIOOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_FINICIOOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_FINICIOOPERACIONNull()
            Me(Me.tablePlaneacion.IMPO_FINICIOOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_FFINOPERACIONNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_FFINOPERACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_FFINOPERACIONNull()
            Me(Me.tablePlaneacion.IMPO_FFINOPERACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_PCT_CAMIONESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_PCT_CAMIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_PCT_CAMIONESNull()
            Me(Me.tablePlaneacion.IMPO_PCT_CAMIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_PCT_FFCCNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_PCT_FFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_PCT_FFCCNull()
            Me(Me.tablePlaneacion.IMPO_PCT_FFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_PCT_ALMACENNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_PCT_ALMACENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_PCT_ALMACENNull()
            Me(Me.tablePlaneacion.IMPO_PCT_ALMACENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_CANTIDAD_CAMIONESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_CANTIDAD_CAMIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_CANTIDAD_CAMIONESNull()
            Me(Me.tablePlaneacion.IMPO_CANTIDAD_CAMIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_CANTIDAD_FFCCNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_CANTIDAD_FFCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_CANTIDAD_FFCCNull()
            Me(Me.tablePlaneacion.IMPO_CANTIDAD_FFCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_GANCHOSTOTALESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_GANCHOSTOTALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_GANCHOSTOTALESNull()
            Me(Me.tablePlaneacion.IMPO_GANCHOSTOTALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPO_TONELADASTOTALESNull() As Boolean
            Return Me.IsNull(Me.tablePlaneacion.IMPO_TONELADASTOTALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPO_TONELADASTOTALESNull()
            Me(Me.tablePlaneacion.IMPO_TONELADASTOTALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNAVIERARows() As NAVIERARow()
            If (Me.Table.ChildRelations("Planeacion_NAVIERA") Is Nothing) Then
                Return New NAVIERARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Planeacion_NAVIERA")),NAVIERARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAGADUANALRows() As AGADUANALRow()
            If (Me.Table.ChildRelations("FK_Planeacion_AGADUANAL") Is Nothing) Then
                Return New AGADUANALRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Planeacion_AGADUANAL")),AGADUANALRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMANIOBRISTASRows() As MANIOBRISTASRow()
            If (Me.Table.ChildRelations("FK_Planeacion_MANIOBRISTAS") Is Nothing) Then
                Return New MANIOBRISTASRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Planeacion_MANIOBRISTAS")),MANIOBRISTASRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCARGASURows() As CARGASURow()
            If (Me.Table.ChildRelations("FK_Planeacion_CARGASU") Is Nothing) Then
                Return New CARGASURow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Planeacion_CARGASU")),CARGASURow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCONTENEDORESRows() As CONTENEDORESRow()
            If (Me.Table.ChildRelations("FK_Planeacion_CONTENEDORES") Is Nothing) Then
                Return New CONTENEDORESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Planeacion_CONTENEDORES")),CONTENEDORESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetVEHICULOSRows() As VEHICULOSRow()
            If (Me.Table.ChildRelations("Planeacion_VEHICULOS") Is Nothing) Then
                Return New VEHICULOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Planeacion_VEHICULOS")),VEHICULOSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEQUIPOSRows() As EQUIPOSRow()
            If (Me.Table.ChildRelations("Planeacion_EQUIPOS") Is Nothing) Then
                Return New EQUIPOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Planeacion_EQUIPOS")),EQUIPOSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRECINTOSRows() As RECINTOSRow()
            If (Me.Table.ChildRelations("Planeacion_RECINTOS") Is Nothing) Then
                Return New RECINTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Planeacion_RECINTOS")),RECINTOSRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EQUIPOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableEQUIPOS As EQUIPOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEQUIPOS = CType(Me.Table,EQUIPOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDEQUIPOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.NIDEQUIPOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDEQUIPOS' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.NIDEQUIPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.OBSERVACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBSERVACIONES' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.OBSERVACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_EQUIPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEQUIPOS.NOMBRE_EQUIPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE_EQUIPO' de la tabla 'EQUIPOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEQUIPOS.NOMBRE_EQUIPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaneacionRow() As PlaneacionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Planeacion_EQUIPOS")),PlaneacionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Planeacion_EQUIPOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableEQUIPOS.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDEQUIPOSNull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.NIDEQUIPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDEQUIPOSNull()
            Me(Me.tableEQUIPOS.NIDEQUIPOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVACIONESNull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.OBSERVACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVACIONESNull()
            Me(Me.tableEQUIPOS.OBSERVACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIPO_MANIOBRANull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.TIPO_MANIOBRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIPO_MANIOBRANull()
            Me(Me.tableEQUIPOS.TIPO_MANIOBRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableEQUIPOS.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRE_EQUIPONull() As Boolean
            Return Me.IsNull(Me.tableEQUIPOS.NOMBRE_EQUIPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRE_EQUIPONull()
            Me(Me.tableEQUIPOS.NOMBRE_EQUIPOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VEHICULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableVEHICULOS As VEHICULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVEHICULOS = CType(Me.Table,VEHICULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.CANTIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GANCHOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.GANCHOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GANCHOS' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.GANCHOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.NIDAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDAREA' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.NIDAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDMARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.NIDMARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDMARCA' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.NIDMARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDMODELO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVEHICULOS.NIDMODELOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDMODELO' de la tabla 'VEHICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVEHICULOS.NIDMODELOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
