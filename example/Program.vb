' Prints each department of an AdventureWorks_DataDataSet XML file (master), each followed by its employees (details).
Module Program
    ''' <summary>
    ''' With no path given, prints usage to standard error and sets exit code 1 before ReadXml is
    ''' reached.
    ''' </summary>
    Sub Main(args As String())
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: Example <file.xml>   (an AdventureWorks_DataDataSet as WriteXml writes it)")
            Environment.ExitCode = 1
            Return
        End If
        Dim data As New AdventureWorks_DataDataSet()
        data.ReadXml(args(0))
        For Each department As AdventureWorks_DataDataSet.DepartmentRow In data.Department
            Console.WriteLine(department.Name & " (" & department.GroupName & ")")
            For Each employee In department.GetEmployeeRows()
                ' ManagerID is checked first because the top employee has no parent row, so
                ' EmployeeRowParent would give Nothing.
                Console.WriteLine("    " & employee.Title & If(employee.IsManagerIDNull(), "", ", reports to " & employee.EmployeeRowParent.Title))
            Next
        Next
    End Sub
End Module
