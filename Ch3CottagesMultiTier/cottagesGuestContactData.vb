'''<summary>
'''The data tier of the program: hands the guests' contact data to the forms.
'''</summary>
Public Class cottagesGuestContactData

    Public Function getGuestContactData() As CottagesDataSet2
        Dim guestContactData As New CottagesDataSet2
        Dim guestDataAdapter As New CottagesDataSet2TableAdapters.GetGuestDataTableAdapter
        guestDataAdapter.Fill(guestContactData.GetGuestData)
        Return guestContactData
    End Function
End Class
