''' <summary>
''' Digit display: draws DigitText in DigitColor, as large as fits, over a back colour that may be
''' transparent.
''' </summary>
Public Class ConcreteDigital
    Inherits Control

    Private m_DigitColor As Color = Color.Lime

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or _
          ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
    End Sub

    ' The text shown; a new value redraws the display.
    Public Property DigitText() As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
            Invalidate()
        End Set
    End Property

    ' The colour of the digits; a new value redraws the display.
    Public Property DigitColor() As Color
        Get
            Return m_DigitColor
        End Get
        Set(ByVal value As Color)
            m_DigitColor = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If DigitText = "" OrElse Width < 1 OrElse Height < 1 Then Return

        ' Measure at a fixed size, then scale the font so the text fills the width or the height.
        Using format As New StringFormat(StringFormat.GenericTypographic), _
          probe As New Font(FontFamily.GenericMonospace, 100, FontStyle.Bold, GraphicsUnit.Pixel)
            format.FormatFlags = StringFormatFlags.NoWrap
            format.Alignment = StringAlignment.Center
            format.LineAlignment = StringAlignment.Center
            Dim measured As SizeF = e.Graphics.MeasureString(DigitText, probe, PointF.Empty, format)
            Dim scale As Single = Math.Min(Width / measured.Width, Height / measured.Height)

            Using digits As New Font(probe.FontFamily, 100 * scale, FontStyle.Bold, GraphicsUnit.Pixel), _
              brush As New SolidBrush(DigitColor)
                e.Graphics.DrawString(DigitText, digits, brush, ClientRectangle, format)
            End Using
        End Using
    End Sub

End Class
