Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMP_REMOLCADORESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_REMOLCADORES.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'EMP_REMOLCADORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_REMOLCADORES.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_REMOLCADORES.NOMBREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBRE' de la tabla 'EMP_REMOLCADORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_REMOLCADORES.NOMBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECINTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_REMOLCADORES.RECINTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RECINTO' de la tabla 'EMP_REMOLCADORES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_REMOLCADORES.RECINTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableEMP_REMOLCADORES.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableEMP_REMOLCADORES.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableEMP_REMOLCADORES.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableEMP_REMOLCADORES.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECINTONull() As Boolean
            Return Me.IsNull(Me.tableEMP_REMOLCADORES.RECINTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECINTONull()
            Me(Me.tableEMP_REMOLCADORES.RECINTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BUQUESPROGRAMADOSPORIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableBUQUESPROGRAMADOSPORID As BUQUESPROGRAMADOSPORIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUQUESPROGRAMADOSPORID = CType(Me.Table,BUQUESPROGRAMADOSPORIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.NOMBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBUQUE' de la tabla 'BUQUESPROGRAMADOSPORID' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.NOMBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.FETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETA' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.FETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.HETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETA' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.HETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.PAISBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISBUQUE' de la tabla 'BUQUESPROGRAMADOSPORID' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.PAISBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'BUQUESPROGRAMADOSPORID' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.DCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DC' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.DESCRIPCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGA' de la tabla 'BUQUESPROGRAMADOSPORID' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.DESCRIPCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.TONELADASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'BUQUESPROGRAMADOSPORID' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORIGENDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.ORIGENDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ORIGENDESTINO' de la tabla 'BUQUESPROGRAMADOSPORID' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.ORIGENDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.NOMMANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMANIOBRISTA' de la tabla 'BUQUESPROGRAMADOSPORID'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.NOMMANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.NOMNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMNAVIERA' de la tabla 'BUQUESPROGRAMADOSPORID' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.NOMNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.FFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFONDEO' de la tabla 'BUQUESPROGRAMADOSPORID' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.FFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.HFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HFONDEO' de la tabla 'BUQUESPROGRAMADOSPORID' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.HFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.FETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETF' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.FETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.HETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETF' de la tabla 'BUQUESPROGRAMADOSPORID' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.HETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.FATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FATRAQUE' de la tabla 'BUQUESPROGRAMADOSPORID' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.FATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.HATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HATRAQUE' de la tabla 'BUQUESPROGRAMADOSPORID' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.HATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDMUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOSPORID.NIDMUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NIDMUELLE' de la tabla 'BUQUESPROGRAMADOSPORID' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOSPORID.NIDMUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.NOMBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBUQUENull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.NOMBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.FETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETANull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.FETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.HETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETANull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.HETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.PAISBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISBUQUENull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.PAISBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGISTRONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.REGISTROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGISTRONull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.REGISTROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCNull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.DESCRIPCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGANull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.DESCRIPCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORIGENDESTINONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.ORIGENDESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORIGENDESTINONull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.ORIGENDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.NOMMANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMANIOBRISTANull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.NOMMANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableBUQUESPROGRAMADOSPORID.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESPROGRAMADOSPORID.NOMNAVIERAColumn)
        End Function
        
    End Class
    
End Class
