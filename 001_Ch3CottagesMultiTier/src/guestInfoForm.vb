Public Class guestInfoForm

    Private Sub guestInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set on both adapters, so each Fill replaces existing rows.
        Me.GuestNameRoomTableAdapter.Fill(Me.CottagesDataSet1.GuestNameRoom)
        Me.GuestsTableAdapter.Fill(Me.CottagesDataSet.Guests)

    End Sub
End Class
