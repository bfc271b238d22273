Public Class guestInfoForm

    Private Sub guestInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set on both adapters, so each Fill replaces existing rows.
        ' Mono's DataGridView loses rows filled into the empty list it is bound to, so the grid is
        ' bound once they are in.
        Me.GuestNameRoomDataGridView.DataSource = Nothing
        Me.GuestNameRoomTableAdapter.Fill(Me.CottagesDataSet1.GuestNameRoom)
        Me.GuestNameRoomDataGridView.DataSource = Me.GuestNameRoomBindingSource
        Me.GuestsTableAdapter.Fill(Me.CottagesDataSet.Guests)

    End Sub
End Class
