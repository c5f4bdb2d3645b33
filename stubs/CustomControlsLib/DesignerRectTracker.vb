' Stand-in for the outside CustomControlsLib control library, which can't be had:
' the design-time tracker of a focal point, kept for the designer's assignments.
Public Class DesignerRectTracker
    Public Property IsActive As Boolean
    Public Property TrackerRectangle As RectangleF
End Class
