' The analog gauge window: the current uS/h on a log scale from 0.01 to 100.
Public Class Form2

End Class
