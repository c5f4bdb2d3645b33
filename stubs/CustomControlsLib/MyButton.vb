' Stand-in for the outside CustomControlsLib control library, which can't be had:
' only the members that the designer files use. A button whose fill shows its state.
Public Class MyButton
    Inherits Button

    Public Enum eFillType
        Solid
        LinearVertical
    End Enum

    Public Enum eShape
        Rectangle
    End Enum

    Public Class cCorners
        Public Property All As Short
        Public Property LowerLeft As Short
        Public Property LowerRight As Short
        Public Property UpperLeft As Short
        Public Property UpperRight As Short
    End Class

    Public Class cFocalPoints
        Public Property CenterPtX As Single
        Public Property CenterPtY As Single
        Public Property FocusPtX As Single
        Public Property FocusPtY As Single
    End Class

    ' Raised when the button is clicked, after CheckButton has toggled Checked.
    Public Event ClickButtonArea(ByVal Sender As Object, ByVal e As EventArgs)

    Public Property CheckButton As Boolean
    Public Property BorderColor As Color = Color.Gray
    Public Property ColorFillBlend As New cBlendItems
    Public Property ColorFillBlendChecked As New cBlendItems
    Public Property ColorFillSolid As Color = SystemColors.Control
    Public Property ColorFillSolidChecked As Color = SystemColors.Control
    Public Property FillType As eFillType = eFillType.LinearVertical
    Public Property FillTypeChecked As eFillType = eFillType.LinearVertical
    Public Property Corners As New cCorners
    Public Property FocalPoints As New cFocalPoints
    Public Property FocalPointsChecked As New cFocalPoints
    Public Property CenterPtTracker As DesignerRectTracker
    Public Property FocusPtTracker As DesignerRectTracker
    Public Property DimFactorGray As Integer
    Public Property DimFactorOver As Integer
    Public Property ImageSize As Size
    Public Property Shape As eShape
    Public Property SideImage As Image
    Public Property SideImageAlign As ContentAlignment
    Public Property SideImageSize As Size
    Public Property TextMargin As Padding
    Public Property TextShadow As Color

    Private m_Checked As Boolean
    Public Property Checked As Boolean
        Get
            Return m_Checked
        End Get
        Set(ByVal value As Boolean)
            m_Checked = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        If CheckButton Then Checked = Not Checked
        MyBase.OnClick(e)
        RaiseEvent ClickButtonArea(Me, e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
        Dim blend As cBlendItems = If(m_Checked, ColorFillBlendChecked, ColorFillBlend)
        Dim fill As eFillType = If(m_Checked, FillTypeChecked, FillType)
        If fill = eFillType.LinearVertical AndAlso blend IsNot Nothing AndAlso blend.iColor IsNot Nothing AndAlso blend.iColor.Length > 1 Then
            Using b As New Drawing2D.LinearGradientBrush(ClientRectangle, Color.White, Color.Black, Drawing2D.LinearGradientMode.Vertical)
                Dim cb As New Drawing2D.ColorBlend(blend.iColor.Length)
                cb.Colors = blend.iColor
                cb.Positions = blend.iPoint
                b.InterpolationColors = cb
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
        Else
            e.Graphics.Clear(If(m_Checked, ColorFillSolidChecked, ColorFillSolid))
        End If
        Using p As New Pen(BorderColor)
            e.Graphics.DrawRectangle(p, r)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class
