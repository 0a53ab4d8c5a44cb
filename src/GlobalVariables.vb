''' <summary>
''' Holds two module-level strings that any code in the program can read or change.
''' </summary>
Public Module GlobalVariables

    Public IC As String
    Public Debug As String
End Module
