Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class Catalogos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BUQUESATRACADOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMPAIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.NOMPAISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMPAIS' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.NOMPAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.DESCRIPCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGA' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.DESCRIPCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.TONSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONS' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.TONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISORIGEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.PAISORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISORIGEN' de la tabla 'BUQUESATRACADOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.PAISORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.PAISDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISDESTINO' de la tabla 'BUQUESATRACADOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.PAISDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'BUQUESATRACADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'BUQUESATRACADOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENMIENDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESATRACADOS.ENMIENDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ENMIENDA' de la tabla 'BUQUESATRACADOS' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESATRACADOS.ENMIENDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDNull()
            Me(Me.tableBUQUESATRACADOS.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.BUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUQUENull()
            Me(Me.tableBUQUESATRACADOS.BUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBUQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.NOMBUQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBUQUENull()
            Me(Me.tableBUQUESATRACADOS.NOMBUQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUELLEPRONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.MUELLEPROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUELLEPRONull()
            Me(Me.tableBUQUESATRACADOS.MUELLEPROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFFONDEONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.FFONDEOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFFONDEONull()
            Me(Me.tableBUQUESATRACADOS.FFONDEOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATRAQUENull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.FATRAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATRAQUENull()
            Me(Me.tableBUQUESATRACADOS.FATRAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANDERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.BANDERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANDERANull()
            Me(Me.tableBUQUESATRACADOS.BANDERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMPAISNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.NOMPAISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMPAISNull()
            Me(Me.tableBUQUESATRACADOS.NOMPAISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESLORANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.ESLORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESLORANull()
            Me(Me.tableBUQUESATRACADOS.ESLORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCALADONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.CALADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCALADONull()
            Me(Me.tableBUQUESATRACADOS.CALADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCARGANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.DESCRIPCARGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCARGANull()
            Me(Me.tableBUQUESATRACADOS.DESCRIPCARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTONSNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.TONSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTONSNull()
            Me(Me.tableBUQUESATRACADOS.TONSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISORIGENNull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.PAISORIGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISORIGENNull()
            Me(Me.tableBUQUESATRACADOS.PAISORIGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAISDESTINONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.PAISDESTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAISDESTINONull()
            Me(Me.tableBUQUESATRACADOS.PAISDESTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVIERANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.NAVIERAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVIERANull()
            Me(Me.tableBUQUESATRACADOS.NAVIERAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGISTRONull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.REGISTROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGISTRONull()
            Me(Me.tableBUQUESATRACADOS.REGISTROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENMIENDANull() As Boolean
            Return Me.IsNull(Me.tableBUQUESATRACADOS.ENMIENDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENMIENDANull()
            Me(Me.tableBUQUESATRACADOS.ENMIENDAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BUQUESFONDEADOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableBUQUESFONDEADOS As BUQUESFONDEADOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBUQUESFONDEADOS = CType(Me.Table,BUQUESFONDEADOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.VIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VID' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.BUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BUQUE' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.BUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.NOMBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMBUQUE' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.NOMBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.FETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FETA' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.FETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HETA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.HETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HETA' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.HETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAISBUQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.PAISBUQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PAISBUQUE' de la tabla 'BUQUESFONDEADOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.PAISBUQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGISTRO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.REGISTROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REGISTRO' de la tabla 'BUQUESFONDEADOS' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.REGISTROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESLORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.ESLORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESLORA' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.ESLORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALADO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.CALADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CALADO' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.CALADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUELLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.MUELLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MUELLE' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.MUELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.DCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DC' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.DESCRIPCARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCARGA' de la tabla 'BUQUESFONDEADOS' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.DESCRIPCARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TONELADAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.TONELADASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TONELADAS' de la tabla 'BUQUESFONDEADOS' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.TONELADASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORIGENDESTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.ORIGENDESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ORIGENDESTINO' de la tabla 'BUQUESFONDEADOS' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.ORIGENDESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMMANIOBRISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.NOMMANIOBRISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMMANIOBRISTA' de la tabla 'BUQUESFONDEADOS' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.NOMMANIOBRISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.NAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NAVIERA' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.NAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMNAVIERA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.NOMNAVIERAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NOMNAVIERA' de la tabla 'BUQUESFONDEADOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.NOMNAVIERAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.FFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FFONDEO' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.FFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HFONDEO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.HFONDEOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HFONDEO' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.HFONDEOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAUSA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBUQUESFONDEADOS.CAUSAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CAUSA' de la tabla 'BUQUESFONDEADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBUQUESFONDEADOS.CAUSAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
