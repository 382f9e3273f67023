''' <summary>
''' Shown when a level ends with the score short of its pass mark.
''' </summary>
Public Class Lose
End Class
