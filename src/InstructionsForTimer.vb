''' <summary>
''' Window whose Label1 text explains the Set Quiz Timer step.
''' </summary>
Public Class InstructionsForTimer

End Class
