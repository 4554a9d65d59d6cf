''' <summary>
''' Window whose Label1 text explains moving through questions, including Next Record.
''' </summary>
Public Class InstructionsNavigateDatabase

End Class
