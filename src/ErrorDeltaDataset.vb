' Loads the ErrorDelta table for one id through a table adapter, and writes pending row changes
' back with deletions sent before inserts and updates.
Partial Class ErrorDeltaDataset

    Public Overridable Sub FillErrorDeltaDataset(ByVal id As System.Guid)
        Dim _adapter As New ErrorDeltaDatasetTableAdapters.ErrorDeltaTableAdapter
        _adapter.GetErrorDelta(Me.ErrorDelta, id)
    End Sub

    Public Overridable Sub SaveErrorDelatDataset()
        Dim _adapter As New ErrorDeltaDatasetTableAdapters.ErrorDeltaTableAdapter
        Dim _rows() As Global.System.Data.DataRow
        'Delete Rows from dataset
        _rows = Me.ErrorDelta.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        ' This first Update call gets only rows marked deleted; unchanged rows are never sent.
        _adapter.Update(_rows)
        'Insert and update rows to dataset
        _rows = Me.ErrorDelta.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        _adapter.Update(_rows)
    End Sub

End Class
