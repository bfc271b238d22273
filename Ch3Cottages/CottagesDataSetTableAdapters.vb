Namespace CottagesDataSetTableAdapters

    '''<summary>
    '''Typed table adapter of CottagesDataSet: fills the Guests table from the Guests table of Cottages.db.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class GuestsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' When True, each Fill empties the table first, so repeated calls replace the rows. When
        ''' False, the fetched rows are added to those already there, so two fills of six guests
        ''' leave twelve.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As CottagesDataSet.GuestsDataTable) As Integer
            ' A new connection is made on every call, and the Using block disposes it even when
            ' the query or Fill throws.
            Using connection As New SqliteConnection(My.Settings.CottagesConnectionString)
                ' Name is built in SQL, so Chen and Li give "Chen, Li".
                Dim adapter As New SqliteDataAdapter("SELECT [Last Name], [First Name], Street, City, State, Zip, Room, " & _
                    "[Last Name] || ', ' || [First Name] AS Name FROM Guests", connection)
                If Me.ClearBeforeFill Then
                    dataTable.Clear()
                End If
                ' Returns the number of rows this Fill loaded.
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
