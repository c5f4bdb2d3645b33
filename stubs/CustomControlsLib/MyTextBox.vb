' Stand-in for the outside CustomControlsLib control library, which can't be had:
' a TextBox whose numeric value follows its text, clamped to MinValue..MaxValue and shown
' with Decimals; the Up and Down keys step it by ArrowsIncrement.
Public Class MyTextBox
    Inherits TextBox

    Public Property ArrowsIncrement As Double
    Public Property BackColor_Over As Color
    Public Property Increment As Double
    Public Property MaxValue As Double
    Public Property MinValue As Double
    Public Property RectangleColor As Color
    Public Property RectangleStyle As ButtonBorderStyle
    Public Property RoundingStep As Single
    Public Property ShadowColor As Color

    Private m_Decimals As Integer
    Private m_Value As Double

    Public Property Decimals As Integer
        Get
            Return m_Decimals
        End Get
        Set(ByVal value As Integer)
            m_Decimals = Math.Max(0, value)
        End Set
    End Property

    Public Property NumericValue As Double
        Get
            Return m_Value
        End Get
        Set(ByVal value As Double)
            Text = Clamp(value).ToString("F" & m_Decimals, Globalization.CultureInfo.InvariantCulture)
        End Set
    End Property

    Public Property NumericValueInteger As Integer
        Get
            Return CInt(m_Value)
        End Get
        Set(ByVal value As Integer)
            NumericValue = value
        End Set
    End Property

    Private Function Clamp(ByVal v As Double) As Double
        Return Math.Max(MinValue, Math.Min(MaxValue, v))
    End Function

    ' The value follows every change of the text; the text itself is tidied when the box is left.
    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        m_Value = Clamp(Val(Text))
        MyBase.OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        If MaxValue > MinValue Then NumericValue = m_Value
        MyBase.OnLeave(e)
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Up Then
            NumericValue = m_Value + ArrowsIncrement
            e.Handled = True
        ElseIf e.KeyCode = Keys.Down Then
            NumericValue = m_Value - ArrowsIncrement
            e.Handled = True
        End If
        MyBase.OnKeyDown(e)
    End Sub

End Class
