' Hooks the ADUANA table's ColumnChanging event, raised before a proposed value is stored, and
' picks out CODIGO edits.
Partial Class DS_doctoAduanaMult
    Partial Class ADUANADataTable

        Private Sub ADUANADataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.CODIGOColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class
