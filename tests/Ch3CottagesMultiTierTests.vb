' Ch3CottagesMultiTier: the Guests Lookup, guestInfoForm and garbageForm screens and their data tier.
Public Class Ch3CottagesMultiTierTests

    ''' <summary>
    ''' Turns a grid into one string per data row, with cells joined by "|" in column order. The
    ''' blank new-row placeholder is skipped, and an empty cell leaves an empty segment, as in
    ''' "Chen|Li|WI|715-555-0113||Chen, Li".
    ''' </summary>
    Private Shared Function GridRows(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).
            Select(Function(row) String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.FormattedValue)))).ToArray()
    End Function

    <Fact>
    Public Sub GuestsLookupShowsTheChosenGuestsContacts()
        Using form As New Ch3_Cottages_MultiTier.guestsForm
            ' Controls are read only after Show, which raises the form's Load event.
            form.Show()
            Dim names = CType(form.Controls("NameComboBox"), ComboBox)
            Assert.Equal(Ch3CottagesTests.GuestNames, Ch3CottagesTests.ComboNames(names))
            ' Before any selection, the phone shown is that of the first listed guest, Alvarez.
            Assert.Equal("218-555-0142", form.Controls("PhoneTextBox").Text)

            ' Index 1 picks "Brennan, Thomas". Phone, state and email must follow the new
            ' selection.
            names.SelectedIndex = 1
            Assert.Equal({"608-555-0178", "WI", "tbrennan@example.net"},
                         {"PhoneTextBox", "StateTextBox", "EmailTextBox"}.Select(Function(box) form.Controls(box).Text))
        End Using
    End Sub

    <Fact>
    Public Sub GuestsLookupReportsGuestDataThatCannotBeLoaded()
        Dim shownTitle As String = Nothing
        ' Every 200 ms the timer looks for another open form with the lookup form's title, which
        ' is the error message box. It records that title and closes the box, so the test does not
        ' hang on the dialog.
        Using closer As New Timer With {.Interval = 200}, form As New Ch3_Cottages_MultiTier.guestsForm
            AddHandler closer.Tick, Sub()
                                        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open IsNot form AndAlso open.Text = form.Text)
                                        If box IsNot Nothing Then shownTitle = box.Text : box.Close()
                                    End Sub
            ' Loading is made to fail by sending DataDirectory to a missing folder. Finally resets
            ' it so the later tests read the real database.
            AppDomain.CurrentDomain.SetData("DataDirectory", "/no/such/folder")
            Try
                closer.Start()
                form.Show()
            Finally
                AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
            End Try
        End Using
        ' This passes only if a message box titled "Guests Lookup" appeared.
        Assert.Equal("Guests Lookup", shownTitle)
    End Sub

    <Fact>
    Public Sub GuestInfoFormListsEveryGuestsRoom()
        Using form As New Ch3_Cottages_MultiTier.guestInfoForm
            form.Show()
            ' Six rows in surname order, each with the room the GuestNameRoom query selects.
            Assert.Equal({"Alvarez|Maria|101", "Brennan|Thomas|102", "Chen|Li|204", "Dubois|Claire|205", "Okafor|Daniel|310", "Svensson|Ingrid|311"},
                         GridRows(CType(form.Controls("GuestNameRoomDataGridView"), DataGridView)))
            ' The navigator's count label counts one entry per guest.
            Assert.Equal("of 6", CType(form.Controls("GuestsBindingNavigator"), BindingNavigator).CountItem.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GarbageFormListsTheGuestData()
        Using form As New Ch3_Cottages_MultiTier.garbageForm
            form.Show()
            Dim rows = GridRows(CType(form.Controls("GetGuestDataDataGridView"), DataGridView))
            Assert.Equal(6, rows.Length)
            ' Index 2 is Chen. The empty segment is the blank email cell.
            Assert.Equal("Chen|Li|WI|715-555-0113||Chen, Li", rows(2))
            Assert.Equal("of 6", CType(form.Controls("GetGuestDataBindingNavigator"), BindingNavigator).CountItem.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GuestContactDataFindsAGuestByPhone()
        Dim contacts = New Ch3_Cottages_MultiTier.cottagesGuestContactData().getGuestContactData()
        ' FindByPhone looks up the exact phone string as the table's key.
        Dim guest = contacts.GetGuestData.FindByPhone("906-555-0127")
        Assert.Equal({"Okafor, Daniel", "MI", "dokafor@example.com"}, {guest.Name, guest.State, guest.email})
        ' An unknown phone gives Nothing rather than an exception.
        Assert.Null(contacts.GetGuestData.FindByPhone("000-555-0000"))
    End Sub
End Class
