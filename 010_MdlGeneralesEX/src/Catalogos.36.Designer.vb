Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BUQUESFONDEADOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMANIFIESTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.TMANIFIESTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TMANIFIESTO' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.TMANIFIESTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TPLANEACION() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.TPLANEACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TPLANEACION' de la tabla 'BUQUESFONDEADOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.TPLANEACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableBUQUESFONDEADOS.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableBUQUESFONDEADOS.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.NOMBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBUQUENull()
            Me(Me.tableBUQUESFONDEADOS.NOMBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.FETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETANull()
            Me(Me.tableBUQUESFONDEADOS.FETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.HETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHETANull()
            Me(Me.tableBUQUESFONDEADOS.HETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.PAISBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISBUQUENull()
            Me(Me.tableBUQUESFONDEADOS.PAISBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGISTRONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.REGISTROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGISTRONull()
            Me(Me.tableBUQUESFONDEADOS.REGISTROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableBUQUESFONDEADOS.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableBUQUESFONDEADOS.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.MUELLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLENull()
            Me(Me.tableBUQUESFONDEADOS.MUELLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCNull()
            Me(Me.tableBUQUESFONDEADOS.DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.DESCRIPCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGANull()
            Me(Me.tableBUQUESFONDEADOS.DESCRIPCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONELADASNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.TONELADASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONELADASNull()
            Me(Me.tableBUQUESFONDEADOS.TONELADASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORIGENDESTINONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.ORIGENDESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORIGENDESTINONull()
            Me(Me.tableBUQUESFONDEADOS.ORIGENDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMMANIOBRISTANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.NOMMANIOBRISTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMMANIOBRISTANull()
            Me(Me.tableBUQUESFONDEADOS.NOMMANIOBRISTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableBUQUESFONDEADOS.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.NOMNAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMNAVIERANull()
            Me(Me.tableBUQUESFONDEADOS.NOMNAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.FFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFONDEONull()
            Me(Me.tableBUQUESFONDEADOS.FFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.HFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHFONDEONull()
            Me(Me.tableBUQUESFONDEADOS.HFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAUSANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.CAUSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAUSANull()
            Me(Me.tableBUQUESFONDEADOS.CAUSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMANIFIESTONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.TMANIFIESTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMANIFIESTONull()
            Me(Me.tableBUQUESFONDEADOS.TMANIFIESTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTPLANEACIONNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESFONDEADOS.TPLANEACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTPLANEACIONNull()
            Me(Me.tableBUQUESFONDEADOS.TPLANEACIONColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BUQUESHISTORICORow
        Inherits Global.System.Data.DataRow
        
        Private tableBUQUESHISTORICO As BUQUESHISTORICODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUQUESHISTORICO = CType(Me.Table,BUQUESHISTORICODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.NOMBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBUQUE' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.NOMBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.FETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETA' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.FETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.HETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETA' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.HETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.PAISBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISBUQUE' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.PAISBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.DCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DC' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.DESCRIPCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGA' de la tabla 'BUQUESHISTORICO' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.DESCRIPCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.TONELADASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORIGENDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.ORIGENDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ORIGENDESTINO' de la tabla 'BUQUESHISTORICO' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.ORIGENDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.NOMMANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMANIOBRISTA' de la tabla 'BUQUESHISTORICO' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.NOMMANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.NOMNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMNAVIERA' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.NOMNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.FFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFONDEO' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.FFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.HFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HFONDEO' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.HFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.FETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETF' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.FETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.HETFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETF' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.HETFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.FATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FATRAQUE' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.FATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HATRAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESHISTORICO.HATRAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HATRAQUE' de la tabla 'BUQUESHISTORICO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESHISTORICO.HATRAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableBUQUESHISTORICO.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableBUQUESHISTORICO.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.NOMBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBUQUENull()
            Me(Me.tableBUQUESHISTORICO.NOMBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFETANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESHISTORICO.FETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFETANull()
            Me(Me.tableBUQUESHISTORICO.FETAColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
