' Stand-in for the outside CustomControlsLib control library, which can't be had:
' the colours of a gradient fill and their positions (0 to 1).
Public Class cBlendItems
    Public Property iColor As Color()
    Public Property iPoint As Single()
End Class
