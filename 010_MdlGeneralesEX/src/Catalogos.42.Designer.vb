Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BUQUESPROGRAMADOSPORIDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMNAVIERANull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.NOMNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.FFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFONDEONull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.FFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.HFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHFONDEONull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.HFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETFNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.FETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETFNull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.FETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETFNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.HETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETFNull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.HETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.FATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATRAQUENull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.FATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.HATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHATRAQUENull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.HATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDMUELLENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.NIDMUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDMUELLENull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.NIDMUELLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_MANIOBRISTASRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_MANIOBRISTAS As EMP_MANIOBRISTASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_MANIOBRISTAS = CType(Me.Table,EMP_MANIOBRISTASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_MANIOBRISTAS.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'EMP_MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_MANIOBRISTAS.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_MANIOBRISTAS.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'EMP_MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_MANIOBRISTAS.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECINTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_MANIOBRISTAS.RECINTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RECINTO' de la tabla 'EMP_MANIOBRISTAS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_MANIOBRISTAS.RECINTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableEMP_MANIOBRISTAS.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableEMP_MANIOBRISTAS.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableEMP_MANIOBRISTAS.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableEMP_MANIOBRISTAS.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECINTONull() As Boolean
            Return Me.IsNull(Me.tableEMP_MANIOBRISTAS.RECINTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECINTONull()
            Me(Me.tableEMP_MANIOBRISTAS.RECINTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAISESRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAISES As PAISESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAISES = CType(Me.Table,PAISESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAISES.PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAIS' de la tabla 'PAISES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAISES.PAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_PAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAISES.NOM_PAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOM_PAIS' de la tabla 'PAISES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAISES.NOM_PAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAISES.PAISM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISM3' de la tabla 'PAISES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAISES.PAISM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISNull() As Boolean
            Return Me.IsNull(Me.tablePAISES.PAISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISNull()
            Me(Me.tablePAISES.PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOM_PAISNull() As Boolean
            Return Me.IsNull(Me.tablePAISES.NOM_PAISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOM_PAISNull()
            Me(Me.tablePAISES.NOM_PAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISM3Null() As Boolean
            Return Me.IsNull(Me.tablePAISES.PAISM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISM3Null()
            Me(Me.tablePAISES.PAISM3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONFIGURACION_SAMM3Row
        Inherits Global.System.Data.DataRow
        
        Private tableCONFIGURACION_SAMM3 As CONFIGURACION_SAMM3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONFIGURACION_SAMM3 = CType(Me.Table,CONFIGURACION_SAMM3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VERSION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION_SAMM3.VERSIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VERSION' de la tabla 'CONFIGURACION_SAMM3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION_SAMM3.VERSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION_SAMM3.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'CONFIGURACION_SAMM3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION_SAMM3.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAMPOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONFIGURACION_SAMM3.CAMPOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAMPOS' de la tabla 'CONFIGURACION_SAMM3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONFIGURACION_SAMM3.CAMPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVERSIONNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION_SAMM3.VERSIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVERSIONNull()
            Me(Me.tableCONFIGURACION_SAMM3.VERSIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGISTRONull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION_SAMM3.REGISTROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGISTRONull()
            Me(Me.tableCONFIGURACION_SAMM3.REGISTROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAMPOSNull() As Boolean
            Return Me.IsNull(Me.tableCONFIGURACION_SAMM3.CAMPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAMPOSNull()
            Me(Me.tableCONFIGURACION_SAMM3.CAMPOSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IMORow
        Inherits Global.System.Data.DataRow
        
        Private tableIMO As IMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIMO = CType(Me.Table,IMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMO() As Double
            Get
                Return CType(Me(Me.tableIMO.IMOColumn),Double)
            End Get
            Set
                Me(Me.tableIMO.IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC_IMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMO.DESC_IMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESC_IMO' de la tabla 'IMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMO.DESC_IMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESPECIFICACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMO.ESPECIFICACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESPECIFICACIONES' de la tabla 'IMO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMO.ESPECIFICACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESC_IMONull() As Boolean
            Return Me.IsNull(Me.tableIMO.DESC_IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESC_IMONull()
            Me(Me.tableIMO.DESC_IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESPECIFICACIONESNull() As Boolean
            Return Me.IsNull(Me.tableIMO.ESPECIFICACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESPECIFICACIONESNull()
            Me(Me.tableIMO.ESPECIFICACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetIMODIVISIONRows() As IMODIVISIONRow()
            If (Me.Table.ChildRelations("IMO_A_IMODIVISION") Is Nothing) Then
                Return New IMODIVISIONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IMO_A_IMODIVISION")),IMODIVISIONRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IMODIVISIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableIMODIVISION As IMODIVISIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIMODIVISION = CType(Me.Table,IMODIVISIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As Integer
            Get
                Return CType(Me(Me.tableIMODIVISION.NIDColumn),Integer)
            End Get
            Set
                Me(Me.tableIMODIVISION.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableIMODIVISION.NIDIMOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMO' de la tabla 'IMODIVISION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMODIVISION.NIDIMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDIMODIVISION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableIMODIVISION.NIDIMODIVISIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDIMODIVISION' de la tabla 'IMODIVISION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMODIVISION.NIDIMODIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMODIVISION.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'IMODIVISION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMODIVISION.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESPECIFICACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMODIVISION.ESPECIFICACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESPECIFICACIONES' de la tabla 'IMODIVISION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMODIVISION.ESPECIFICACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHECKBOX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIMODIVISION.CHECKBOXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CHECKBOX' de la tabla 'IMODIVISION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMODIVISION.CHECKBOXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMORow() As IMORow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IMO_A_IMODIVISION")),IMORow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("IMO_A_IMODIVISION"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMONull() As Boolean
            Return Me.IsNull(Me.tableIMODIVISION.NIDIMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMONull()
            Me(Me.tableIMODIVISION.NIDIMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDIMODIVISIONNull() As Boolean
            Return Me.IsNull(Me.tableIMODIVISION.NIDIMODIVISIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDIMODIVISIONNull()
            Me(Me.tableIMODIVISION.NIDIMODIVISIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableIMODIVISION.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableIMODIVISION.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESPECIFICACIONESNull() As Boolean
            Return Me.IsNull(Me.tableIMODIVISION.ESPECIFICACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESPECIFICACIONESNull()
            Me(Me.tableIMODIVISION.ESPECIFICACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHECKBOXNull() As Boolean
            Return Me.IsNull(Me.tableIMODIVISION.CHECKBOXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHECKBOXNull()
            Me(Me.tableIMODIVISION.CHECKBOXColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIPOS_ARTICULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPOS_ARTICULOS As TIPOS_ARTICULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPOS_ARTICULOS = CType(Me.Table,TIPOS_ARTICULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARTICULO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_ARTICULOS.ARTICULOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ARTICULO' de la tabla 'TIPOS_ARTICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_ARTICULOS.ARTICULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_ARTICULOS.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'TIPOS_ARTICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_ARTICULOS.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_ARTICULOS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'TIPOS_ARTICULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_ARTICULOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPO_MANIOBRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPOS_ARTICULOS.TIPO_MANIOBRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MANIOBRA' de la tabla 'TIPOS_ARTICULOS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPOS_ARTICULOS.TIPO_MANIOBRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARTICULONull() As Boolean
            Return Me.IsNull(Me.tableTIPOS_ARTICULOS.ARTICULOColumn)
        End Function
        
    End Class
    
End Class
