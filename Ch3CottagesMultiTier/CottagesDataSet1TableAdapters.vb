Namespace CottagesDataSet1TableAdapters

    '''<summary>
    '''Typed table adapter of CottagesDataSet1: fills GuestNameRoom from the Guests table of Cottages.db.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class GuestNameRoomTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' This works the same way as in the other adapters. True clears GuestNameRoom before
        ''' loading, and False appends another copy of the fetched rows.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As CottagesDataSet1.GuestNameRoomDataTable) As Integer
            Using connection As New SqliteConnection(My.Settings.CottagesConnectionString)
                ' Only surname, given name and room are selected. Unlike the other Guests queries,
                ' no combined Name column is computed here.
                Dim adapter As New SqliteDataAdapter("SELECT [Last Name], [First Name], Room FROM Guests", connection)
                If Me.ClearBeforeFill Then
                    dataTable.Clear()
                End If
                ' The result counts only the rows this call read. It is not the table's total when
                ' ClearBeforeFill is False.
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
