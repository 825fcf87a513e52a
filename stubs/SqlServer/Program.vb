' Stand-in for SQL Server: filled in by step 2.
Module Program
    Sub Main()
    End Sub
End Module
