' Stand-in for the outside CustomControlsLib control library, which can't be had:
' a ComboBox that draws its items with its colour properties.
Public Class MyComboBox
    Inherits ComboBox

    Public Property ArrowButtonColor As Color
    Public Property ArrowColor As Color
    Public Property BackColor_Focused As Color
    Public Property BackColor_Over As Color
    Public Property BorderColor As Color
    Public Property BorderSize As Integer
    Public Property DropDown_BackColor As Color = Color.White
    Public Property DropDown_BackSelected As Color = Color.LightBlue
    Public Property DropDown_BorderColor As Color
    Public Property DropDown_ForeColor As Color = Color.Black
    Public Property DropDown_ForeSelected As Color = Color.Black
    Public Property ShadowColor As Color
    Public Property TextPosition As Integer

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        Dim selected As Boolean = (e.State And DrawItemState.Selected) <> 0
        Using b As New SolidBrush(If(selected, DropDown_BackSelected, DropDown_BackColor))
            e.Graphics.FillRectangle(b, e.Bounds)
        End Using
        If e.Index >= 0 Then
            Dim r As Rectangle = e.Bounds
            r.X += TextPosition
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, r, If(selected, DropDown_ForeSelected, DropDown_ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End If
        MyBase.OnDrawItem(e)
    End Sub

End Class
