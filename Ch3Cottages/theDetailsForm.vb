' Fills the dataset's Guests table through its table adapter when the form loads, before it is
' first shown.
Imports System.Data.OleDb
Public Class theDetailsForm
    Private Sub theDetailsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GuestsTableAdapter.Fill(Me.CottagesDataSet.Guests)

    End Sub
End Class
