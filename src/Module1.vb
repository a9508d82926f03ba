''' <summary>
''' Shares two module-level fields that any code in the project can read or assign.
''' </summary>
Module Module1
    Public installLocation As String
    ''' <summary>
    ''' Defaults to False until some code assigns it.
    ''' </summary>
    Public addToPATH As Boolean
End Module
