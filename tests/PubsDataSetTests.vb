Imports MIS4362_Ch3_DB_1

' MIS4362Ch3DB1: the rules that PubsDataSet's employee table holds.
Public Class PubsDataSetTests

    ''' <summary>
    ''' xUnit creates a new class instance per test, so every test starts with a fresh table holding
    ''' one seeded row.
    ''' </summary>
    Private ReadOnly employees As PubsDataSet.employeeDataTable = New PubsDataSet().employee

    Public Sub New()
        employees.AddemployeeRow("KLM12345F", "Karen", "Lindqvist", #3/14/2019#, "Lindqvist, Karen")
    End Sub

    <Fact>
    Public Sub FindByEmpIdFindsOnlyKnownIds()
        Assert.Equal("Lindqvist, Karen", employees.FindByemp_id("KLM12345F").LastFirst)
        ' An unknown id gives Nothing, not an exception.
        Assert.Null(employees.FindByemp_id("XXX00000X"))
    End Sub

    <Fact>
    Public Sub DuplicateEmpIdIsRefused()
        ' emp_id is the key, so a second KLM12345F is refused.
        Assert.Throws(Of ConstraintException)(Sub() employees.AddemployeeRow("KLM12345F", "Kim", "Lee", #1/5/2023#, "Lee, Kim"))
    End Sub

    <Fact>
    Public Sub ValueLongerThanItsColumnIsRefused()
        ' A ten-character id and a 21-character fname both exceed their columns' lengths. The
        ' check applies on add and also when changing a row already in the table.
        Assert.Throws(Of ArgumentException)(Sub() employees.AddemployeeRow("KLM123456F", "Kim", "Lee", #1/5/2023#, "Lee, Kim"))
        Assert.Throws(Of ArgumentException)(Sub() employees.FindByemp_id("KLM12345F").fname = New String("a"c, 21))
    End Sub

    <Fact>
    Public Sub MissingRequiredValueIsRefused()
        ' lname is never set, so adding the row fails on a column that does not allow nulls.
        Dim employee = employees.NewemployeeRow()
        employee.emp_id = "TRW67890M"
        employee.fname = "Tomas"
        employee.hire_date = #9/2/2021#
        Assert.Throws(Of NoNullAllowedException)(Sub() employees.AddemployeeRow(employee))
    End Sub

    <Fact>
    Public Sub LastFirstIsReadOnlyOnceTheRowIsInTheTable()
        ' AddemployeeRow accepted a LastFirst value, but once the row is in the table, assigning
        ' LastFirst throws.
        Assert.Throws(Of ReadOnlyException)(Sub() employees.FindByemp_id("KLM12345F").LastFirst = "Karen Lindqvist")
    End Sub
End Class
