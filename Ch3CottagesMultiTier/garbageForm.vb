Public Class garbageForm

    Private Sub garbageForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each Fill replaces rows already loaded.
        ' Mono's DataGridView loses rows filled into the empty list it is bound to, so the grid is
        ' bound once they are in.
        Me.GetGuestDataDataGridView.DataSource = Nothing
        Me.GetGuestDataTableAdapter.Fill(Me.CottagesDataSet2.GetGuestData)
        Me.GetGuestDataDataGridView.DataSource = Me.GetGuestDataBindingSource

    End Sub
End Class
