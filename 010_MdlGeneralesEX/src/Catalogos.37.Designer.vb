Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BUQUESHISTORICORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.HETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETANull()
            Me(Me.tableBUQUESHISTORICO.HETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.PAISBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISBUQUENull()
            Me(Me.tableBUQUESHISTORICO.PAISBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGISTRONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.REGISTROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGISTRONull()
            Me(Me.tableBUQUESHISTORICO.REGISTROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableBUQUESHISTORICO.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableBUQUESHISTORICO.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableBUQUESHISTORICO.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCNull()
            Me(Me.tableBUQUESHISTORICO.DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.DESCRIPCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGANull()
            Me(Me.tableBUQUESHISTORICO.DESCRIPCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableBUQUESHISTORICO.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORIGENDESTINONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.ORIGENDESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORIGENDESTINONull()
            Me(Me.tableBUQUESHISTORICO.ORIGENDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.NOMMANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMANIOBRISTANull()
            Me(Me.tableBUQUESHISTORICO.NOMMANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableBUQUESHISTORICO.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.NOMNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMNAVIERANull()
            Me(Me.tableBUQUESHISTORICO.NOMNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.FFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFONDEONull()
            Me(Me.tableBUQUESHISTORICO.FFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.HFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHFONDEONull()
            Me(Me.tableBUQUESHISTORICO.HFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETFNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.FETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETFNull()
            Me(Me.tableBUQUESHISTORICO.FETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETFNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.HETFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETFNull()
            Me(Me.tableBUQUESHISTORICO.HETFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.FATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATRAQUENull()
            Me(Me.tableBUQUESHISTORICO.FATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.HATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHATRAQUENull()
            Me(Me.tableBUQUESHISTORICO.HATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BUQUESOPERACIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableBUQUESOPERACION As BUQUESOPERACIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUQUESOPERACION = CType(Me.Table,BUQUESOPERACIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESOPERACION.NIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NID' de la tabla 'BUQUESOPERACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESOPERACION.NIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESOPERACION.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'BUQUESOPERACION' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESOPERACION.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBAJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESOPERACION.CBAJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CBAJA' de la tabla 'BUQUESOPERACION' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESOPERACION.CBAJAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REQUIERE_MANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESOPERACION.REQUIERE_MANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REQUIERE_MANIOBRISTA' de la tabla 'BUQUESOPERACION' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESOPERACION.REQUIERE_MANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNIDNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESOPERACION.NIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNIDNull()
            Me(Me.tableBUQUESOPERACION.NIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESOPERACION.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableBUQUESOPERACION.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBAJANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESOPERACION.CBAJAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBAJANull()
            Me(Me.tableBUQUESOPERACION.CBAJAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREQUIERE_MANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESOPERACION.REQUIERE_MANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREQUIERE_MANIOBRISTANull()
            Me(Me.tableBUQUESOPERACION.REQUIERE_MANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BUQUESPROGRAMADOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableBUQUESPROGRAMADOS As BUQUESPROGRAMADOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUQUESPROGRAMADOS = CType(Me.Table,BUQUESPROGRAMADOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.NOMBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBUQUE' de la tabla 'BUQUESPROGRAMADOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.NOMBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.FETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETA' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.FETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.HETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETA' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.HETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.PAISBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISBUQUE' de la tabla 'BUQUESPROGRAMADOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.PAISBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'BUQUESPROGRAMADOS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.DCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DC' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.DESCRIPCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGA' de la tabla 'BUQUESPROGRAMADOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.DESCRIPCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.TONELADASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'BUQUESPROGRAMADOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORIGENDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.ORIGENDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ORIGENDESTINO' de la tabla 'BUQUESPROGRAMADOS' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.ORIGENDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.NOMMANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMANIOBRISTA' de la tabla 'BUQUESPROGRAMADOS' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.NOMMANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'BUQUESPROGRAMADOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.NOMNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMNAVIERA' de la tabla 'BUQUESPROGRAMADOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.NOMNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.FFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFONDEO' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.FFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.HFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HFONDEO' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.HFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.FETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETF' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.FETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESPROGRAMADOS.HETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETF' de la tabla 'BUQUESPROGRAMADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESPROGRAMADOS.HETFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
