''' <summary>
''' The game's shared state, read and set by every level form: the running score, the lifeline
''' flags (0 unused, 1 used: ch Vote, ch1 Fifty, ch2 Fifty1, ch3 Ph) and the seconds counted.
''' </summary>
Public Module Module1
    Public Score As Integer
    Public ch As Integer
    Public ch1 As Integer
    Public ch2 As Integer
    Public ch3 As Integer
    Public time As Integer
End Module
