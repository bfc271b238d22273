' On load, fetches guest contact data and binds a combo box and three text boxes to one
' BindingSource, so selecting a name shows that guest's phone, state and email.
Option Strict On
Option Explicit On

Imports System.data

Public Class guestsForm
    Private Sub guestsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim CottagesGuestContactDat As New cottagesGuestContactData
            Dim thisCottagesDataSet2 As CottagesDataSet2 = CottagesGuestContactDat.getGuestContactData
            Dim CottagesDatasetBinding As New BindingSource
            With CottagesDatasetBinding
                .DataSource = thisCottagesDataSet2
                .DataMember = "GetGuestData"
            End With
            With Me.NameComboBox
                .DataSource = CottagesDatasetBinding
                .DisplayMember = "Name"
                ' Never keeps typing in the combo box from writing back into the Name column.
                .DataBindings.Add("text", CottagesDatasetBinding, "Name", False, DataSourceUpdateMode.Never)
            End With
            Me.PhoneTextBox.DataBindings.Add("text", CottagesDatasetBinding, "Phone")
            Me.StateTextBox.DataBindings.Add("text", CottagesDatasetBinding, "State")
            Me.EmailTextBox.DataBindings.Add("text", CottagesDatasetBinding, "email")
        Catch ex As Exception
            ' Any load or binding failure appears in a message box titled with the form's caption.
            MessageBox.Show(ex.Message, Me.Text)
        End Try
    End Sub
End Class
