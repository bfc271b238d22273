' The forms share Windows Forms state under Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Ch3Cottages: the Guests window and its table adapter, on the Cottages.db that ships with it.
Public Class Ch3CottagesTests

    ''' <summary>
    ''' Names in "Last, First" form, in the order the combo boxes list them. The multi-tier tests
    ''' reuse this array.
    ''' </summary>
    Friend Shared ReadOnly GuestNames As String() = {"Alvarez, Maria", "Brennan, Thomas", "Chen, Li", "Dubois, Claire", "Okafor, Daniel", "Svensson, Ingrid"}

    ''' <summary>
    ''' GetItemText returns the text the combo box displays, so the comparison does not depend on
    ''' what is bound behind each item.
    ''' </summary>
    Friend Shared Function ComboNames(ByVal combo As ComboBox) As String()
        Return combo.Items.Cast(Of Object)().Select(Function(item) combo.GetItemText(item)).ToArray()
    End Function

    <Fact>
    Public Sub DetailsFormShowsTheChosenGuest()
        Using form As New Ch3_Cottages.theDetailsForm
            form.Show()
            Dim names = CType(form.Controls("NameComboBox"), ComboBox)
            Assert.Equal(GuestNames, ComboNames(names))
            ' Before any selection, the first guest's street is shown.
            Assert.Equal("14 Lakeview Drive", form.Controls("StreetTextBox").Text)

            ' Index 3 is "Dubois, Claire". Her street, city, state, zip and room must fill the
            ' boxes.
            names.SelectedIndex = 3
            Assert.Equal({"77 Pine Ridge Road", "Ely", "MN", "55731-1201", "205"},
                         {"StreetTextBox", "CityTextBox", "StateTextBox", "ZipTextBox", "RoomTextBox"}.Select(Function(box) form.Controls(box).Text))
        End Using
    End Sub

    <Fact>
    Public Sub FillReplacesRowsOnlyWhenClearBeforeFill()
        Dim guests As New Ch3_Cottages.CottagesDataSet
        Dim adapter As New Ch3_Cottages.CottagesDataSetTableAdapters.GuestsTableAdapter
        ' Both fills return 6. With clearing on, the second fill replaces the rows rather than
        ' doubling them.
        Assert.Equal(6, adapter.Fill(guests.Guests))
        Assert.Equal(6, adapter.Fill(guests.Guests))
        Assert.Equal(6, guests.Guests.Count)

        adapter.ClearBeforeFill = False
        adapter.Fill(guests.Guests)
        ' With clearing off, the 6 existing rows plus 6 fetched rows give 12.
        Assert.Equal(12, guests.Guests.Count)
    End Sub
End Class
