''' <summary>
''' Prints both configured database connection strings from application settings to the console.
''' </summary>
Module Program

    Sub Main()
        Console.WriteLine(My.Settings.ClientesConnectionString)
        Console.WriteLine(My.Settings.NorthwindConnectionString)
    End Sub
End Module
