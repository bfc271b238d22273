Public Class garbageForm

    Private Sub garbageForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each Fill replaces rows already loaded.
        Me.GetGuestDataTableAdapter.Fill(Me.CottagesDataSet2.GetGuestData)

    End Sub
End Class
