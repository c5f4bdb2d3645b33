' Draws an analog dial meter on a PictureBox. The scale (ticks, labels and title) is rendered into
' a cached bitmap the size of the control, and each paint copies that bitmap and draws only the
' pointer for Value on top. Every property setter other than Value and AspectLocked sets
' m_BackgroundChanged, and so does a resize; the next OnPaint then calls CreateBackground to
' rebuild the bitmap before drawing, while setting Value only invalidates. ValueToAngle maps a
' value to degrees on a linear or logarithmic sweep, and DrawLine turns that angle into a radial
' stroke around a centre at the bottom middle of the padded area. Sizes, widths and the font are
' rescaled by the frame height divided by 90 on every rebuild.
Partial Public Class AnalogMeter
  Inherits PictureBox

  ''' <summary>
  ''' Height divided by width, recorded while the ratio is unlocked; zero means no ratio has been
  ''' recorded yet, so OnSizeChanged records one even when locked.
  ''' </summary>
  Private AspectRatio_Current As Double
  Private AspectRatio_Locked As Boolean

  Private working As Boolean

  ''' <summary>
  ''' Replaced only in CreateBackground, which disposes the previous bitmap first; it stays Nothing
  ''' until the control has been at least 1 by 1 pixel when painted.
  ''' </summary>
  Private bgImage As Bitmap              'used to for background image
  Private m_BackgroundChanged As Boolean 'set to true when we want to create the background image


  ''' <summary>
  ''' Offsets of the dial centre from the inner corner of the padding, set in CreateBackground: p1x
  ''' is half the usable width and p1y the full usable height, so the centre sits at the bottom
  ''' middle and the smaller of the two is the radius.
  ''' </summary>
  Private p1x As Single
  Private p1y As Single

  ''' <summary>
  ''' Style values multiplied by the scale factor of the latest rebuild; the pointer also reads
  ''' Scaled_PointerWidth, so it depends on CreateBackground having run.
  ''' </summary>
  Private Scaled_Font As Font
  Private Scaled_TickLargeSize As Single
  Private Scaled_TickLargeWidth As Single
  Private Scaled_TickSmallSize As Single
  Private Scaled_TickSmallWidth As Single
  Private Scaled_TickTinySize As Single
  Private Scaled_TickTinyWidth As Single
  Private Scaled_PointerWidth As Single

  ''' <summary>
  ''' Multiplies degrees to get radians for Math.Cos and Math.Sin.
  ''' </summary>
  Private Const Krad As Single = Math.PI / 180.0F

  ''' <summary>
  ''' Shared, so every AnalogMeter instance writes the same field; DrawLine recomputes angle1 before
  ''' each use.
  ''' </summary>
  Private Shared angle1 As Single = 0
  Private Shared angle2 As Single = 0

  Protected Overrides Sub OnResize(e As System.EventArgs)

    'entry point if control size changes
    MyBase.OnResize(e)

    ' Only marks the background as stale; the bitmap is rebuilt at the next paint, which a resize
    ' does not trigger by itself.
    m_BackgroundChanged = True
  End Sub

  Protected Overrides Sub OnPaint(e As PaintEventArgs)

    'entry point to repaint the control
    MyBase.OnPaint(e)
    ' The base PictureBox paints first, so the meter is drawn over its background and image.
    DrawMeter(e.Graphics)

  End Sub


  Private Sub DrawMeter(ByVal g As Graphics)

    ' Lazy rebuild: several property changes between paints cost one rebuild.
    If m_BackgroundChanged Then
      CreateBackground()
    End If

    ' Still Nothing when CreateBackground returned early for a zero-sized control, so nothing is
    ' drawn.
    If bgImage Is Nothing Then Return

    g.DrawImageUnscaled(bgImage, 0, 0)

    'we want smooth lines
    g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

    Using pen As New Pen(m_PointerColor, Scaled_PointerWidth)
      ' Pointer length p1y - 2 with gap 0.08: for a radius of 100 the start is Max(100 - 98, 8) =
      ' 8, so the pointer runs from 8 px off the centre to the rim.
      DrawLine(Value, g, p1y - 2.0F, pen, False, 0.08)
    End Using

    Return

  End Sub

  <System.ComponentModel.Category("Behavior"), System.ComponentModel.Description("When true the aspect ratio of the control is locked")> _
  Public Property AspectLocked() As Boolean
    Get
      Return AspectRatio_Locked
    End Get
    Set(value As Boolean)
      AspectRatio_Locked = value
    End Set
  End Property

  Protected Overrides Sub OnSizeChanged(e As System.EventArgs)

    MyBase.OnSizeChanged(e)

    ' Setting Height below raises this event again, but the height then already matches, so the
    ' nested call changes nothing. For example, 200 wide by 100 high records 0.5; once locked,
    ' widening to 300 sets the height to 150.
    If AspectRatio_Locked = False Or AspectRatio_Current = 0 Then
      AspectRatio_Current = Me.Height / Me.Width
    Else
      Me.Height = Me.Width * AspectRatio_Current
    End If

  End Sub

  Private Sub CreateBackground()

    If Me.Width < 1 Then Return
    If Me.Height < 1 Then Return

    Dim bitmap1 As New Bitmap(Me.Width, Me.Height)

    Dim g As Graphics = Graphics.FromImage(bitmap1)
    g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
    g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
    g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit

    Dim i As Single
    Dim j As Single

    ' Frame area whose height follows the width (Width \ 2, integer division), so the dial is a
    ' half circle. With Width 200 and all padding 0, r is 0, 0, 200, 100.
    Dim r As New Rectangle(m_framePadding.Left, m_framePadding.Top, Me.Width - m_framePadding.Horizontal, m_internalPadding.Vertical + Me.Width \ 2 - m_framePadding.Top)

    ' Scale factor for a frame 90 px tall; with r.Height 100, j is about 1.11 and a large tick of
    ' 20 becomes about 22.2. In the log branch below, j is reused as the loop counter after the
    ' scaled sizes have been taken from it.
    j = r.Height / 90

    If Not Scaled_Font Is Nothing Then Scaled_Font.Dispose()
    Scaled_Font = New Font(m_ScaleFont.Name, m_ScaleFont.Size * j, m_ScaleFont.Style)
    Scaled_TickLargeSize = m_TickLargeSize * j
    Scaled_TickLargeWidth = m_TickLargeWidth * j
    Scaled_TickSmallSize = m_TickSmallSize * j
    Scaled_TickSmallWidth = m_TickSmallWidth * j
    Scaled_TickTinySize = m_TickTinySize * j
    Scaled_TickTinyWidth = m_TickTinyWidth * j
    ' The pointer stroke is capped at 4 px however large the meter grows.
    Scaled_PointerWidth = Math.Min(m_PointerWidth * j, 4)

    p1x = (r.Width - m_internalPadding.Horizontal) / 2.0F
    p1y = (r.Height - m_internalPadding.Vertical)

    ' Linear mode: three passes, from large to tiny, each stepping from MinValue and skipping the
    ' positions already taken by a coarser tick.
    If (mScaleLinear = True) Then

      If m_TickLargeFrequency > 0 Then
        ' Large ticks are the only ones labelled, and they use the scale text colour.
        Using pen As New Pen(m_ScaleTextColor, Scaled_TickLargeWidth)
        For i = m_MinValue To m_MaxValue Step m_TickLargeFrequency

          DrawLine(i, g, Scaled_TickLargeSize, pen, True, 0)

        Next i
        End Using

      End If


      If m_TickSmallFrequency > 0 Then
        ' Small and tiny ticks use the control's ForeColor rather than ScaleTextColor.
        Using pen As New Pen(ForeColor, Scaled_TickSmallWidth)

        For i = m_MinValue To m_MaxValue Step m_TickSmallFrequency
          If m_TickLargeFrequency > 0 Then
            ' Coincidence is measured from MinValue. With the defaults (range 0 to 500, large 100,
            ' small 50, tiny 10), small ticks land at 50, 150 … 450 and tiny ticks at every
            ' multiple of 10 that is not a multiple of 50.
            If (i - m_MinValue) Mod m_TickLargeFrequency = 0 Then Continue For
          End If
          DrawLine(i, g, Scaled_TickSmallSize, pen, False, 0)

        Next i
        End Using

      End If


      If m_TickTinyFrequency > 0 Then
        Using pen As New Pen(ForeColor, Scaled_TickTinyWidth)

        For i = m_MinValue To m_MaxValue Step m_TickTinyFrequency
          If m_TickSmallFrequency > 0 Then
            If (i - m_MinValue) Mod m_TickSmallFrequency = 0 Then Continue For
          End If
          If m_TickLargeFrequency > 0 Then
            If (i - m_MinValue) Mod m_TickLargeFrequency = 0 Then Continue For
          End If
          DrawLine(i, g, Scaled_TickTinySize, pen, False, 0)

        Next i
        End Using

      End If
    Else
      Dim j2 As Single
      i = m_MinValue
      ' Each pass draws one decade, starting at i and multiplying by 10. A MinValue of zero or
      ' less never grows toward MaxValue, so the loop stops after its first pass.
      Do
        For j = 1 To 9
          j2 = j * i
          ' Whole numbers are rounded so that repeated multiplication by 10 does not leave drift
          ' in the labels; values below 1 are kept as computed.
          If j2 >= 1 Then j2 = Math.Round(j2)
          ' Within a decade, 1× is a labelled large tick, 5× a small tick and the rest are tiny
          ' ticks.
          If j = 1 Then
            Using pen As New Pen(m_ScaleTextColor, Scaled_TickLargeWidth)
              DrawLine(j2, g, Scaled_TickLargeSize, pen, True, 0)
            End Using
            ' Stops after the first tick of the decade that passes half of MaxValue. With MinValue
            ' 1 and MaxValue 1000, the decades 1, 10 and 100 are drawn in full, then 1000 gets its
            ' labelled tick and the loop exits.
            If i > m_MaxValue * 0.5 Then Exit Do

          ElseIf j = 5 Then
            Using pen As New Pen(ForeColor, Scaled_TickSmallWidth)
              DrawLine(j2, g, Scaled_TickSmallSize, pen, False, 0)
            End Using
          Else
            Using pen As New Pen(ForeColor, Scaled_TickTinyWidth)
              DrawLine(j2, g, Scaled_TickTinySize, pen, False, 0)
            End Using

          End If
        Next j
        i *= 10
      Loop While i > 0
    End If

    Dim f As SizeF

    ' In Visual Basic a Nothing string also equals "", so no title is drawn in that case either.
    If ScaleText <> "" Then

      f = g.MeasureString(ScaleText, Scaled_Font)

      Using brush As New SolidBrush(m_ScaleTextColor)
      ' Centred horizontally on the frame, with the text centre at 80% of the frame height below
      ' its top; with r.Height 100 that is 80 px below the top padding.
      g.DrawString(ScaleText, _
                  Scaled_Font, _
                     brush, _
                     m_framePadding.Left + (r.Width \ 2) - (f.Width / 2.0F), _
                     m_framePadding.Top + CInt(r.Height * 0.8) - (f.Height / 2.0F) _
                  )
      End Using

    End If

    ' The drawing surface is released before the bitmap becomes the cached background.
    g.Dispose()

    If Not bgImage Is Nothing Then
      bgImage.Dispose()
    End If
    bgImage = bitmap1
    m_BackgroundChanged = False
    ' Requests a repaint so the new bitmap is shown, including when the rebuild was triggered from
    ' outside a paint.
    Invalidate()

  End Sub

  Public Sub New()
    ' Starting values as the DefaultValue attributes of the properties give them.
    m_ScaleText = "Vac"
    ' ScaleFont starts as the control's own Font object; CreateBackground reads only its name,
    ' size and style to build Scaled_Font.
    m_ScaleFont = Me.Font
    m_ScaleTextColor = Color.Black
    m_PointerColor = Color.Black
    mScaleLinear = True
    ' Makes the first paint build the background.
    m_BackgroundChanged = True
  End Sub

  ''' <summary>
  ''' Draws a radial line at the angle of value, from the rim inward by length but not closer to
  ''' the centre than gap times the radius; with label, the value is written inside the line.
  ''' </summary>
  Private Sub DrawLine(value As Single, g As Graphics, length As Single, pen As Pen, label As Boolean, gap As Single)

    ' Angles run from 0 at the left, through 90 straight up, to 180 at the right, because of the
    ' negated direction below.
    angle1 = ValueToAngle(value) * Krad
    Dim cx As Single = m_framePadding.Left + m_internalPadding.Left + p1x
    Dim cy As Single = m_framePadding.Top + m_internalPadding.Top + p1y
    ' The rim is the smaller half-extent, so the dial stays inside the usable area when it is
    ' wider than twice its height or taller than half its width.
    Dim radius As Single = Math.Min(p1x, p1y)
    ' For a tick, gap 0 makes the start simply length inside the rim (radius 100, length 22.2
    ' gives 77.8); the gap keeps long lines such as the pointer off the centre.
    Dim inner As Single = Math.Max(radius - length, radius * gap)
    ' Both components are negated because screen y grows downward: at 90 degrees dx is about 0 and
    ' dy is -1, pointing straight up.
    Dim dx As Single = -CSng(Math.Cos(angle1))
    Dim dy As Single = -CSng(Math.Sin(angle1))

    g.DrawLine(pen, cx + dx * inner, cy + dy * inner, cx + dx * radius, cy + dy * radius)

    If label Then
      ' Three significant digits: 500 prints as "500", but 1000 prints as "1E+03".
      Dim s As String = value.ToString("G3")
      Dim f As SizeF = g.MeasureString(s, Scaled_Font)
      ' The label's centre sits 0.7 text heights further inward than the tick's inner end.
      Dim rText As Single = inner - f.Height * 0.7F
      Using brush As New SolidBrush(m_ScaleTextColor)
        g.DrawString(s, Scaled_Font, brush, cx + dx * rText - f.Width / 2.0F, cy + dy * rText - f.Height / 2.0F)
      End Using
    End If

  End Sub

  Private Function ValueToAngle(value As Single) As Single

    If (mScaleLinear = True) Then

      ' The sweep runs from TickStartAngle to TickEndAngle. With start 20, end 160, range 0 to 500
      ' and value 250, the angle is 20 + 140 * 0.5 = 90. MaxValue must differ from MinValue.
      ValueToAngle = m_TickStartAngle + (m_TickEndAngle - m_TickStartAngle) * (value - m_MinValue) / (m_MaxValue - m_MinValue)

    Else

      ' Log mode: with MinValue 1 and MaxValue 1000, a value of 10 lies a third of the way along,
      ' at 20 + 140 / 3, about 66.7 degrees. MinValue must be positive for the logarithms to be
      ' finite.
      If value > 0 Then
        ValueToAngle = m_TickStartAngle + (m_TickEndAngle - m_TickStartAngle) * CSng((Math.Log(value) - Math.Log(m_MinValue)) / (Math.Log(m_MaxValue) - Math.Log(m_MinValue)))
      Else
        ' Zero and negative values are pinned to the start of the sweep.
        ValueToAngle = m_TickStartAngle
      End If

    End If

  End Function

  Private m_Value As Single = 0
  <System.ComponentModel.DefaultValue(0.0F), System.ComponentModel.Description("Value of meter"), System.ComponentModel.Category("Meter")> _
  Public Property Value() As Single
    Get
      Return m_Value
    End Get
    Set(value As Single)

      ' Changes only the pointer, so the cached background is kept and the next paint just redraws
      ' the pointer over it.
      If value <> m_Value Then
        m_Value = value
        Invalidate()
      End If

    End Set
  End Property

  Private m_ScaleText As String
  <System.ComponentModel.DefaultValue("Vac"), System.ComponentModel.Description("Title to display on the meter"), System.ComponentModel.Category("Meter")> _
  Public Property ScaleText() As String
    Get
      Return m_ScaleText
    End Get
    Set(value As String)
      m_ScaleText = value
      m_BackgroundChanged = True
      Invalidate()
    End Set
  End Property

  ''' <summary>
  ''' MaxValue - MinValue is the divisor in linear mode, so the two must differ.
  ''' </summary>
  Private m_MaxValue As Single = 500
  <System.ComponentModel.DefaultValue(500.0F), System.ComponentModel.Description("Maximum value of the meter"), System.ComponentModel.Category("Meter")> _
  Public Property MaxValue() As Single
    Get
      Return m_MaxValue
    End Get
    Set(value As Single)
      m_MaxValue = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_MinValue As Single = 0
  <System.ComponentModel.DefaultValue(0.0F), System.ComponentModel.Description("Minimum value of the meter"), System.ComponentModel.Category("Meter")> _
  Public Property MinValue() As Single
    Get
      Return m_MinValue
    End Get
    Set(value As Single)
      m_MinValue = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property


  ''' <summary>
  ''' Tick frequencies are used only in linear mode; log mode places ticks per decade on its own. A
  ''' frequency of 0 or below skips that tick pass.
  ''' </summary>
  Private m_TickTinyFrequency As Single = 10
  <System.ComponentModel.DefaultValue(10.0F), System.ComponentModel.Description("Frequency of tiny ticks (0 to disable)"), System.ComponentModel.Category("Meter")> _
  Public Property TickTinyFrequency() As Single
    Get
      Return m_TickTinyFrequency
    End Get
    Set(value As Single)
      m_TickTinyFrequency = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_TickSmallFrequency As Single = 50
  <System.ComponentModel.DefaultValue(50.0F), System.ComponentModel.Description("Frequency of small ticks (0 to disable)"), System.ComponentModel.Category("Meter")> _
  Public Property TickSmallFrequency() As Single
    Get
      Return m_TickSmallFrequency
    End Get
    Set(value As Single)
      m_TickSmallFrequency = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_TickLargeFrequency As Single = 100
  <System.ComponentModel.DefaultValue(100.0F), System.ComponentModel.Description("Frequency of large ticks (0 to disable)"), System.ComponentModel.Category("Meter")> _
  Public Property TickLargeFrequency() As Single
    Get
      Return m_TickLargeFrequency
    End Get
    Set(value As Single)
      m_TickLargeFrequency = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_TickTinyWidth As Single = 1
  <System.ComponentModel.DefaultValue(1.0F), System.ComponentModel.Description("Stroke width of tiny ticks"), System.ComponentModel.Category("Meter")> _
  Public Property TickTinyWidth() As Single
    Get
      Return m_TickTinyWidth
    End Get
    Set(value As Single)
      m_TickTinyWidth = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_TickSmallWidth As Single = 1
  <System.ComponentModel.DefaultValue(1.0F), System.ComponentModel.Description("Stroke width of small ticks"), System.ComponentModel.Category("Meter")> _
  Public Property TickSmallWidth() As Single
    Get
      Return m_TickSmallWidth
    End Get
    Set(value As Single)
      m_TickSmallWidth = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_TickLargeWidth As Single = 2
  <System.ComponentModel.DefaultValue(2.0F), System.ComponentModel.Description("Stroke width of large ticks"), System.ComponentModel.Category("Meter")> _
  Public Property TickLargeWidth() As Single
    Get
      Return m_TickLargeWidth
    End Get
    Set(value As Single)
      m_TickLargeWidth = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  ''' <summary>
  ''' Degrees in the DrawLine convention, where 0 points left and 90 points up; the defaults 20 to
  ''' 160 sweep clockwise over the top.
  ''' </summary>
  Private m_TickStartAngle As Single = 20
  <System.ComponentModel.DefaultValue(20.0F), System.ComponentModel.Description("Angle the meter starts display at in degrees"), System.ComponentModel.Category("Meter")> _
  Public Property TickStartAngle() As Single
    Get
      Return m_TickStartAngle
    End Get
    Set(value As Single)
      m_TickStartAngle = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property
  Private m_TickEndAngle As Single = 160
  <System.ComponentModel.DefaultValue(160.0F), System.ComponentModel.Description("Angle the meter end display at in degrees"), System.ComponentModel.Category("Meter")> _
  Public Property TickEndAngle() As Single
    Get
      Return m_TickEndAngle
    End Get
    Set(value As Single)
      m_TickEndAngle = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  ''' <summary>
  ''' Tick sizes are lengths for a 90 px frame and are multiplied by the rebuild scale factor, so
  ''' they grow with the control.
  ''' </summary>
  Private m_TickTinySize As Single = 5
  <System.ComponentModel.DefaultValue(5.0F), System.ComponentModel.Description("Size of tiny ticks"), System.ComponentModel.Category("Meter")> _
  Public Property TickTinySize() As Single
    Get
      Return m_TickTinySize
    End Get
    Set(value As Single)
      m_TickTinySize = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_TickSmallSize As Single = 15
  <System.ComponentModel.DefaultValue(15.0F), System.ComponentModel.Description("Size of small ticks"), System.ComponentModel.Category("Meter")> _
  Public Property TickSmallSize() As Single
    Get
      Return m_TickSmallSize
    End Get
    Set(value As Single)
      m_TickSmallSize = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_TickLargeSize As Single = 20
  <System.ComponentModel.DefaultValue(20.0F), System.ComponentModel.Description("Size of large ticks"), System.ComponentModel.Category("Meter")> _
  Public Property TickLargeSize() As Single
    Get
      Return m_TickLargeSize
    End Get
    Set(value As Single)
      m_TickLargeSize = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  ''' <summary>
  ''' Must not be Nothing, since CreateBackground reads its Name, Size and Style.
  ''' </summary>
  Private m_ScaleFont As Font
  <System.ComponentModel.Description("Scale text font"), System.ComponentModel.Category("Meter")> _
  Public Property ScaleFont() As Font
    Get
      Return m_ScaleFont
    End Get
    Set(value As Font)
      m_ScaleFont = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  Private m_ScaleTextColor As Color
  <System.ComponentModel.DefaultValue(GetType(Color), "Black"), System.ComponentModel.Description("Scale text color"), System.ComponentModel.Category("Meter")> _
  Public Property ScaleTextColor() As System.Drawing.Color
    Get
      Return m_ScaleTextColor
    End Get
    Set(value As System.Drawing.Color)
      m_ScaleTextColor = value
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property

  ''' <summary>
  ''' Selects both the tick layout in CreateBackground and the mapping in ValueToAngle.
  ''' </summary>
  Private mScaleLinear As Boolean
  <System.ComponentModel.Description("Meter scale type"), System.ComponentModel.Category("Meter"), System.ComponentModel.DefaultValue(True)> _
  Public Property LinearScale() As Boolean
    Get
      Return mScaleLinear
    End Get
    Set(value As Boolean)
      mScaleLinear = value
      m_BackgroundChanged = True
      Invalidate()
    End Set
  End Property


  Private m_PointerWidth As Single = 3
  <System.ComponentModel.DefaultValue(3.0F), System.ComponentModel.Description("Stroke width of pointer"), System.ComponentModel.Category("Meter")> _
  Public Property PointerWidth() As Single
    Get
      Return m_PointerWidth
    End Get
    Set(value As Single)
      m_PointerWidth = value
      ' Rebuilds the background because the scaled pointer width is computed only in
      ' CreateBackground.
      m_BackgroundChanged = True

      Invalidate()
    End Set
  End Property


  Private m_PointerColor As Color
  <System.ComponentModel.Category("Meter"), System.ComponentModel.Description("Color of the primary pointer"), System.ComponentModel.DefaultValue(GetType(Color), "Black")> _
  Public Property PointerColor() As System.Drawing.Color
    Get
      Return m_PointerColor
    End Get
    Set(value As System.Drawing.Color)
      m_PointerColor = value
      m_BackgroundChanged = True
      Invalidate()
    End Set
  End Property


  ''' <summary>
  ''' Offsets the frame area from the control edge; InternalPadding further insets the dial centre
  ''' inside that frame.
  ''' </summary>
  Private m_framePadding As Padding
  <System.ComponentModel.Description("Padding ..."), System.ComponentModel.Category("Meter")> _
  Public Property FramePadding() As Padding
    Get
      Return m_framePadding
    End Get
    Set(value As Padding)
      m_framePadding = value
      m_BackgroundChanged = True
      Invalidate()
    End Set
  End Property

  Private m_internalPadding As Padding
  <System.ComponentModel.Description("Padding ..."), System.ComponentModel.Category("Meter")> _
  Public Property InternalPadding() As Padding
    Get
      Return m_internalPadding
    End Get
    Set(value As Padding)
      m_internalPadding = value
      m_BackgroundChanged = True
      Invalidate()
    End Set
  End Property

End Class
