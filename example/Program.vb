' Opens the employee database and prints the next record code of four tables.
Module Program

    Sub Main()
        db_connection_open()
        For Each table In {"BRANCH", "DEPARTMENT", "DESIGNATION", "EMPLOYEES"}
            Console.WriteLine(table & ": " & getLastInserId(table))
        Next
    End Sub

End Module
