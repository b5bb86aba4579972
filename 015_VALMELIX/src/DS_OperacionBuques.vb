' Extends the typed dataset's DETGRAL table with a handler that runs before any of its column
' values changes.
Partial Class DS_OperacionBuques


    Partial Class DETGRALDataTable

        ''' <summary>
        ''' Raised for each column edit before the value is stored, so e.ProposedValue can still be
        ''' checked.
        ''' </summary>
        Private Sub DETGRALDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.NIDBUQUEColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class
