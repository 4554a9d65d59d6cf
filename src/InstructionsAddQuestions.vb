''' <summary>
''' Window whose Label1 text explains the Update Question In Database button.
''' </summary>
Public Class InstructionsAddQuestions

End Class
