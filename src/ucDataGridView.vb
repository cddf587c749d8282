''' <summary>
''' DataGridView that commits a combo box or check box cell as soon as its value is picked, so
''' CellValueChanged runs at once instead of when the cell is left.
''' </summary>
Public Class ucDataGridView
    Inherits DataGridView

    Protected Overrides Sub OnCurrentCellDirtyStateChanged(ByVal e As EventArgs)
        MyBase.OnCurrentCellDirtyStateChanged(e)

        If IsCurrentCellDirty AndAlso (TypeOf CurrentCell Is DataGridViewComboBoxCell OrElse TypeOf CurrentCell Is DataGridViewCheckBoxCell) Then
            CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

End Class
