' Example: the PubsDataSet's employee table holds its own rules.
Module Program
    Sub Main()
        Dim pubs As New MIS4362_Ch3_DB_1.PubsDataSet
        ' Each row takes id, first name, last name, hire date and a preformatted "Last, First"
        ' value.
        pubs.employee.AddemployeeRow("KLM12345F", "Karen", "Lindqvist", #3/14/2019#, "Lindqvist, Karen")
        pubs.employee.AddemployeeRow("TRW67890M", "Tomas", "Reyes", #9/2/2021#, "Reyes, Tomas")

        ' The lookup is by key, so the second row added is returned.
        Dim found = pubs.employee.FindByemp_id("TRW67890M")
        Console.WriteLine("{0}: {1}, hired {2:yyyy-MM-dd}", found.emp_id, found.LastFirst, found.hire_date)

        Try
            ' Reusing the id breaks the key. The add throws ConstraintException, and the program
            ' prints the message instead of stopping.
            pubs.employee.AddemployeeRow("TRW67890M", "Tina", "Ross", #1/5/2023#, "Ross, Tina")
        Catch ex As ConstraintException
            Console.WriteLine("Second employee TRW67890M refused: " & ex.Message)
        End Try
    End Sub
End Module
