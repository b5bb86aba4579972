Option Strict Off
Option Explicit On

Partial Public Class DS_AuxDoctoAvisoArribo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVISOARRIBO_ANEXO_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'AVISOARRIBO_ANEXO_IMPRESION' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHIVOBINARIO() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ARCHIVOBINARIO' de la tabla 'AVISOARRIBO_ANEXO_IMPRESION' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBO_IMPRESIONRow() As AVISOARRIBO_IMPRESIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION")),AVISOARRIBO_IMPRESIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AVISOARRIBO_IMPRESION_AVISOARRIBO_ANEXO_IMPRESION"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO_IMPRESION.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO_IMPRESION.IDARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDARCHIVONull()
            Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.IDARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBREARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO_IMPRESION.NOMBREARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBREARCHIVONull()
            Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.NOMBREARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO_IMPRESION.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHIVOBINARIONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHIVOBINARIONull()
            Me(Me.tableAVISOARRIBO_ANEXO_IMPRESION.ARCHIVOBINARIOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BUQUEOPERACION_SELECTRow
        Inherits Global.System.Data.DataRow
        
        Private tableBUQUEOPERACION_SELECT As BUQUEOPERACION_SELECTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUQUEOPERACION_SELECT = CType(Me.Table,BUQUEOPERACION_SELECTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUEOPERACION_SELECT.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'BUQUEOPERACION_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUEOPERACION_SELECT.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUEOPERACION_SELECT.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'BUQUEOPERACION_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUEOPERACION_SELECT.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBAJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUEOPERACION_SELECT.CBAJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CBAJA' de la tabla 'BUQUEOPERACION_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUEOPERACION_SELECT.CBAJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REQUIERE_MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUEOPERACION_SELECT.REQUIERE_MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REQUIERE_MANIOBRISTA' de la tabla 'BUQUEOPERACION_SELECT' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUEOPERACION_SELECT.REQUIERE_MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableBUQUEOPERACION_SELECT.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableBUQUEOPERACION_SELECT.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableBUQUEOPERACION_SELECT.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableBUQUEOPERACION_SELECT.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBAJANull() As Boolean
            Return Me.IsNull(Me.tableBUQUEOPERACION_SELECT.CBAJAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBAJANull()
            Me(Me.tableBUQUEOPERACION_SELECT.CBAJAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREQUIERE_MANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableBUQUEOPERACION_SELECT.REQUIERE_MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREQUIERE_MANIOBRISTANull()
            Me(Me.tableBUQUEOPERACION_SELECT.REQUIERE_MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MAN_SELECTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMAN_SELECT As MAN_SELECTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAN_SELECT = CType(Me.Table,MAN_SELECTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAN_SELECT.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'MAN_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAN_SELECT.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAN_SELECT.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'MAN_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAN_SELECT.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECINTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAN_SELECT.RECINTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RECINTO' de la tabla 'MAN_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAN_SELECT.RECINTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableMAN_SELECT.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableMAN_SELECT.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableMAN_SELECT.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableMAN_SELECT.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECINTONull() As Boolean
            Return Me.IsNull(Me.tableMAN_SELECT.RECINTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECINTONull()
            Me(Me.tableMAN_SELECT.RECINTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INCIDENCIASRow
        Inherits Global.System.Data.DataRow
        
        Private tableINCIDENCIAS As INCIDENCIASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCIDENCIAS = CType(Me.Table,INCIDENCIASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCIDENCIAS.FECHAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA' de la tabla 'INCIDENCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCIDENCIAS.FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USUARIO() As String
            Get
                If Me.IsUSUARIONull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableINCIDENCIAS.USUARIOColumn),String)
                End If
            End Get
            Set
                Me(Me.tableINCIDENCIAS.USUARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCIDENCIAS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'INCIDENCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCIDENCIAS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMISOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableINCIDENCIAS.EMISORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMISOR' de la tabla 'INCIDENCIAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCIDENCIAS.EMISORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHANull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.FECHAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHANull()
            Me(Me.tableINCIDENCIAS.FECHAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSUARIONull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.USUARIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSUARIONull()
            Me(Me.tableINCIDENCIAS.USUARIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableINCIDENCIAS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMISORNull() As Boolean
            Return Me.IsNull(Me.tableINCIDENCIAS.EMISORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMISORNull()
            Me(Me.tableINCIDENCIAS.EMISORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NAVIERAS_SELECTRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAVIERAS_SELECT As NAVIERAS_SELECTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAVIERAS_SELECT = CType(Me.Table,NAVIERAS_SELECTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAVIERAS_SELECT.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'NAVIERAS_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAVIERAS_SELECT.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAVIERAS_SELECT.NOM_NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOM_NAVIERA' de la tabla 'NAVIERAS_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAVIERAS_SELECT.NOM_NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIP_NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAVIERAS_SELECT.SIP_NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SIP_NAVIERA' de la tabla 'NAVIERAS_SELECT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAVIERAS_SELECT.SIP_NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableNAVIERAS_SELECT.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableNAVIERAS_SELECT.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_NAVIERANull() As Boolean
            Return Me.IsNull(Me.tableNAVIERAS_SELECT.NOM_NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_NAVIERANull()
            Me(Me.tableNAVIERAS_SELECT.NOM_NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIP_NAVIERANull() As Boolean
            Return Me.IsNull(Me.tableNAVIERAS_SELECT.SIP_NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIP_NAVIERANull()
            Me(Me.tableNAVIERAS_SELECT.SIP_NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AVISOARRIBO_NAV_IMPRESIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableAVISOARRIBO_NAV_IMPRESION As AVISOARRIBO_NAV_IMPRESIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVISOARRIBO_NAV_IMPRESION = CType(Me.Table,AVISOARRIBO_NAV_IMPRESIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_NAV_IMPRESION.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'AVISOARRIBO_NAV_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_NAV_IMPRESION.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_NAV_IMPRESION.IDNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IDNAVIERA' de la tabla 'AVISOARRIBO_NAV_IMPRESION' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_NAV_IMPRESION.IDNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAVISOARRIBO_NAV_IMPRESION.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'AVISOARRIBO_NAV_IMPRESION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAVISOARRIBO_NAV_IMPRESION.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVISOARRIBO_IMPRESIONRow() As AVISOARRIBO_IMPRESIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION")),AVISOARRIBO_IMPRESIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVISOARRIBO_IMPRESION_AVISOARRIBO_NAV_IMPRESION"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_NAV_IMPRESION.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableAVISOARRIBO_NAV_IMPRESION.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_NAV_IMPRESION.IDNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNAVIERANull()
            Me(Me.tableAVISOARRIBO_NAV_IMPRESION.IDNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableAVISOARRIBO_NAV_IMPRESION.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableAVISOARRIBO_NAV_IMPRESION.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARCHIVOS_SELECTRow
        Inherits Global.System.Data.DataRow
        
        Private tableARCHIVOS_SELECT As ARCHIVOS_SELECTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARCHIVOS_SELECT = CType(Me.Table,ARCHIVOS_SELECTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                If Me.IsNIDNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableARCHIVOS_SELECT.NIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableARCHIVOS_SELECT.NIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
