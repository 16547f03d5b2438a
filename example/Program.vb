''' <summary>
''' Prints a new BufferedLog, so the console shows its ToString text.
''' </summary>
Module Program

    Sub Main()
        Console.WriteLine(New BufferedLog())
    End Sub

End Module
