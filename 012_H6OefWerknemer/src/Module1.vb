''' <summary>
''' Holds the entry point Main, whose body runs no statements.
''' </summary>
Module Module1

    Sub Main()

    End Sub

End Module
