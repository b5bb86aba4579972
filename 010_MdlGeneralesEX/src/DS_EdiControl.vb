' Extends the typed DataSet with a row class for the IMPEXPEMISORRECEPTOR table, in which every
' property exposes one column of the row as a String. Each getter finds the cell through the
' column object held by the row's table and casts it to String. A DBNull cell makes that cast
' fail, and the getter rethrows the failure as a StrongTypingException that names the column and
' the table. Each setter writes the value back through the DataRow indexer, so the normal change
' tracking, constraint checks and column events of ADO.NET apply. The Partial keyword lets these
' members join other declarations of the same two classes.
Partial Class DS_EdiControl
    Inherits Global.System.Data.DataSet

    Partial Public Class IMPEXPEMISORRECEPTORRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed String view of the ER_DESDE_REC_FISCA cell. DebuggerNonUserCodeAttribute makes the
        ''' debugger treat both accessors as non-user code, so stepping passes over them instead of
        ''' stopping inside.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ER_DESDE_REC_FISCA() As String
            Get
                Try
                    ' The DataRow indexer returns the default row version, which is the proposed
                    ' value during BeginEdit and the current value otherwise. Reading a deleted
                    ' row throws DeletedRowInaccessibleException before the cast is reached.
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ER_DESDE_REC_FISCAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' DBNull cannot be converted to String, so an empty cell ends up here. The
                    ' original exception is kept as InnerException. For example, a row added with
                    ' NewRow holds DBNull in this column unless the column defines a DefaultValue.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ER_DESDE_REC_FISCA' in table 'IMPEXPEMISORRECEPTOR' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(value As String)
                ' The indexer checks the column's rules before storing: a ReadOnly column throws
                ' ReadOnlyException, and a string longer than a set MaxLength throws
                ' ArgumentException. The table's ColumnChanging and ColumnChanged events fire
                ' around the write.
                Me(Me.tableIMPEXPEMISORRECEPTOR.ER_DESDE_REC_FISCAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for ER_HASTA_REC_FISCA. The stored text comes back as is, with no trimming,
        ''' so "  A " is returned with both of its spaces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ER_HASTA_REC_FISCA() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ER_HASTA_REC_FISCAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Only the failed cast is translated. Any other exception from the indexer,
                    ' such as access to a deleted row, passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ER_HASTA_REC_FISCA' in table 'IMPEXPEMISORRECEPTOR' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                ' Writing here on an Unchanged row moves its RowState to Modified, which is what a
                ' later adapter update uses to select the row.
                Me(Me.tableIMPEXPEMISORRECEPTOR.ER_HASTA_REC_FISCAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for NOMBRE_AUTORIZA. Reads throw on DBNull, so callers that can meet an
        ''' empty cell test it first, for example with the base DataRow.IsNull on the same column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_AUTORIZA() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_AUTORIZAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message is joined from two literals with &. The text the caller sees is
                    ' therefore the same as if it were written on one line.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_AUTORIZA' in table 'IMPEXPEMISORRECEPTOR' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                ' Between BeginEdit and EndEdit this value is only proposed. CancelEdit discards
                ' it, and EndEdit makes it current.
                Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_AUTORIZAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed accessor for AA_NOMBRE. It follows the same read-cast and write-through pattern as
        ''' every other property in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AA_NOMBRE() As String
            Get
                Try
                    ' Each call looks the column up again through the table field. No value is
                    ' cached in the row, so a change made through the untyped indexer is seen here
                    ' at once.
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AA_NOMBREColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AA_NOMBRE' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' The value is stored as given. No normalisation such as upper-casing or trimming
                ' happens on the way in.
                Me(Me.tableIMPEXPEMISORRECEPTOR.AA_NOMBREColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for PATENTE. An empty string and DBNull behave differently: an empty
        ''' string is returned normally, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PATENTE() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PATENTEColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' A StrongTypingException here means the cell is DBNull, not that the column
                    ' is missing. A missing column would fail earlier, in the lookup through the
                    ' table field.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PATENTE' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' The assignment replaces the whole cell value. No merging with the previous text
                ' takes place.
                Me(Me.tableIMPEXPEMISORRECEPTOR.PATENTEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for AA_RFC. The getter does not validate the text in any way, and neither does
        ''' the setter beyond the column's own constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AA_RFC() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AA_RFCColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception is kept, so a handler can still see the underlying
                    ' conversion message through InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AA_RFC' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' If the row is detached, meaning it was created but not yet added to the table,
                ' the write is stored on the row alone and no table change is recorded until the
                ' row is added.
                Me(Me.tableIMPEXPEMISORRECEPTOR.AA_RFCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for AA_REPRESENTANTE_LEGAL, following the same DBNull-to-StrongTypingException
        ''' rule as its neighbours.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AA_REPRESENTANTE_LEGAL() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.AA_REPRESENTANTE_LEGALColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The two literals again form one message. The break inside the text has no
                    ' effect on the result.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AA_REPRESENTANTE_LEGAL' in table 'IMPEXPEMISORRECEPTOR' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' A handler on ColumnChanging can change the proposed value before it is stored.
                ' What a later read returns is therefore what the handler left, not necessarily
                ' what was assigned here.
                Me(Me.tableIMPEXPEMISORRECEPTOR.AA_REPRESENTANTE_LEGALColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for ALMACEN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ALMACEN() As String
            Get
                Try
                    ' Because the return type is String, any text stored in the cell comes back
                    ' unchanged, even if it looks numeric.
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ALMACENColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALMACEN' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Writing through the indexer also raises RowChanged after the column events, so
                ' listeners on the table see the update.
                Me(Me.tableIMPEXPEMISORRECEPTOR.ALMACENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for TRAMO, with the same read and write behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TRAMO() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.TRAMOColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Code that reads many rows in a loop stops at the first empty TRAMO cell
                    ' unless it checks IsNull before each read.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRAMO' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through to the TRAMO cell, checked against the column's constraints.
                Me(Me.tableIMPEXPEMISORRECEPTOR.TRAMOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for FILA. It always yields text: a cell holding "12" is returned as the string
        ''' "12", and callers must parse it themselves to get a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FILA() As String
            Get
                Try
                    ' Compared as text, "10" sorts before "9", because the comparison goes
                    ' character by character and '1' comes before '9'. Callers that order rows by
                    ' this value need to convert it first.
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FILAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILA' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Storing "07" keeps the leading zero, since no numeric conversion takes place on
                ' the way in.
                Me(Me.tableIMPEXPEMISORRECEPTOR.FILAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for COLUMNA. Like FILA, the value is returned exactly as stored text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property COLUMNA() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.COLUMNAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The exception type is the same for every column. Only the message identifies
                    ' which cell was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLUMNA' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for COLUMNA.
                Me(Me.tableIMPEXPEMISORRECEPTOR.COLUMNAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for NIVEL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NIVEL() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NIVELColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' DBNull on this column surfaces as StrongTypingException, not as a null
                    ' String.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIVEL' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for NIVEL.
                Me(Me.tableIMPEXPEMISORRECEPTOR.NIVELColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for RECIBI_APIVER.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RECIBI_APIVER() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.RECIBI_APIVERColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The getter never returns Nothing for a DBNull cell. It throws instead, so a
                    ' null check on the result does not protect callers.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIBI_APIVER' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for RECIBI_APIVER.
                Me(Me.tableIMPEXPEMISORRECEPTOR.RECIBI_APIVERColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for ENTREGUE_AADUANAL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENTREGUE_AADUANAL() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ENTREGUE_AADUANALColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals but appears as a single sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENTREGUE_AADUANAL' in table 'IMPEXPEMISORRECEPTOR' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for ENTREGUE_AADUANAL.
                Me(Me.tableIMPEXPEMISORRECEPTOR.ENTREGUE_AADUANALColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for DATOS_VEHICULO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DATOS_VEHICULO() As String
            Get
                Try
                    ' The cell is read in its default version, so during an edit the caller sees
                    ' the pending value rather than the committed one.
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.DATOS_VEHICULOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATOS_VEHICULO' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for DATOS_VEHICULO.
                Me(Me.tableIMPEXPEMISORRECEPTOR.DATOS_VEHICULOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for LINEA_TRANSPORTISTA.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LINEA_TRANSPORTISTA() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.LINEA_TRANSPORTISTAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' This wraps the failure of the DBNull cast, keeping the original exception as
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINEA_TRANSPORTISTA' in table 'IMPEXPEMISORRECEPTOR' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for LINEA_TRANSPORTISTA.
                Me(Me.tableIMPEXPEMISORRECEPTOR.LINEA_TRANSPORTISTAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for NOMBRE_CHOFER.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMBRE_CHOFER() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_CHOFERColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping as above, with this column's name in the message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMBRE_CHOFER' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for NOMBRE_CHOFER.
                Me(Me.tableIMPEXPEMISORRECEPTOR.NOMBRE_CHOFERColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for PLACAS.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PLACAS() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PLACASColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The StrongTypingException names PLACAS, so logs show which of the many
                    ' string columns was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACAS' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for PLACAS.
                Me(Me.tableIMPEXPEMISORRECEPTOR.PLACASColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for NO_ECONOMICO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NO_ECONOMICO() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NO_ECONOMICOColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_ECONOMICO' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for NO_ECONOMICO.
                Me(Me.tableIMPEXPEMISORRECEPTOR.NO_ECONOMICOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for NO_LICENCIA.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NO_LICENCIA() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.NO_LICENCIAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here, with the column named in the message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_LICENCIA' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for NO_LICENCIA.
                Me(Me.tableIMPEXPEMISORRECEPTOR.NO_LICENCIAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for EXP_PAIS_DESTINO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EXP_PAIS_DESTINO() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PAIS_DESTINOColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The two joined literals form one message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXP_PAIS_DESTINO' in table 'IMPEXPEMISORRECEPTOR' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for EXP_PAIS_DESTINO.
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PAIS_DESTINOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for EXP_CP. Text such as "01000" keeps its leading zero, because the value is
        ''' never converted to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EXP_CP() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CPColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXP_CP' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for EXP_CP.
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_CPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for IMP_CP, which behaves the same way as EXP_CP.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMP_CP() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CPColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMP_CP' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for IMP_CP.
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_CPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for FECHA_SOLICITUD. The value is held as a String, so no parsing or
        ''' culture-dependent formatting happens in either direction, and the format is whatever was
        ''' stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FECHA_SOLICITUD() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_SOLICITUDColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split just before its final period.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHA_SOLICITUD' in table 'IMPEXPEMISORRECEPTOR' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(value As String)
                ' Any text is accepted, subject only to the column's constraints.
                Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_SOLICITUDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for PEDIMENTO23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PEDIMENTO23() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO23Column), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEDIMENTO23' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for PEDIMENTO23.
                Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO23Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for PEDIMENTO34.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PEDIMENTO34() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO34Column), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEDIMENTO34' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for PEDIMENTO34.
                Me(Me.tableIMPEXPEMISORRECEPTOR.PEDIMENTO34Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for IMP_FECHA_ETA. Like FECHA_SOLICITUD, it is stored and returned as plain
        ''' text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMP_FECHA_ETA() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_FECHA_ETAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMP_FECHA_ETA' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for IMP_FECHA_ETA.
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMP_FECHA_ETAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for REGIMEN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property REGIMEN() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMENColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGIMEN' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for REGIMEN.
                Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for REGIMEN_IMPO. It is a separate column from REGIMEN, and each has its own
        ''' DBNull state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property REGIMEN_IMPO() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMEN_IMPOColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGIMEN_IMPO' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for REGIMEN_IMPO.
                Me(Me.tableIMPEXPEMISORRECEPTOR.REGIMEN_IMPOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for EXP_PUERTO_DESCARGA.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EXP_PUERTO_DESCARGA() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESCARGAColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split before "Null", with no effect on the text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXP_PUERTO_DESCARGA' in table 'IMPEXPEMISORRECEPTOR' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for EXP_PUERTO_DESCARGA.
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_PUERTO_DESCARGAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for EXP_DESTINO_FINAL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EXP_DESTINO_FINAL() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DESTINO_FINALColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXP_DESTINO_FINAL' in table 'IMPEXPEMISORRECEPTOR' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for EXP_DESTINO_FINAL.
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXP_DESTINO_FINALColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for SELLODIGITAL. Long text is returned whole, and on write it is limited only
        ''' by the column's MaxLength, if one is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SELLODIGITAL() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.SELLODIGITALColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SELLODIGITAL' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for SELLODIGITAL.
                Me(Me.tableIMPEXPEMISORRECEPTOR.SELLODIGITALColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for IMPOR.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IMPOR() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMPOR' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for IMPOR.
                Me(Me.tableIMPEXPEMISORRECEPTOR.IMPORColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for EXPOR. It is independent of IMPOR, so either one can be DBNull while the
        ''' other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EXPOR() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPOR' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for EXPOR.
                Me(Me.tableIMPEXPEMISORRECEPTOR.EXPORColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for FOLIO_INGRESO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FOLIO_INGRESO() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOLIO_INGRESO' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for FOLIO_INGRESO.
                Me(Me.tableIMPEXPEMISORRECEPTOR.FOLIO_INGRESOColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for FECHA_EMISION, held as plain text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FECHA_EMISION() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FECHA_EMISION' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for FECHA_EMISION.
                Me(Me.tableIMPEXPEMISORRECEPTOR.FECHA_EMISIONColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for ART23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ART23() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART23Column), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART23' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for ART23.
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART23Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for ART15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ART15() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART15Column), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART15' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for ART15.
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART15Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Accessor for ART34, the last column exposed by this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ART34() As String
            Get
                Try
                    Return CType(Me(Me.tableIMPEXPEMISORRECEPTOR.ART34Column), String)
                Catch e As Global.System.InvalidCastException
                    ' An empty-cell read fails here, in the same way as for every column above.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART34' in table 'IMPEXPEMISORRECEPTOR' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Write-through for ART34, subject to the same indexer checks and events as the
                ' other setters.
                Me(Me.tableIMPEXPEMISORRECEPTOR.ART34Column) = value
            End Set
        End Property

    End Class

End Class
