' Stand-in for the Krypton toolkit: headers, the header group and the button specs shown on them,
' on plain Windows Forms.

''' <summary>
''' A small button of a header, drawn by its Type; Click is raised when it is clicked.
''' </summary>
Public Class ButtonSpec
    Private m_Type As PaletteButtonSpecStyle

    Public Event Click As EventHandler
    Friend Event TypeChanged As EventHandler

    Public Property ExtraText As String
    Public Property Image As Image
    Public Property Text As String
    Public Property UniqueName As String
    Public Property Style As PaletteButtonStyle

    Public Property Type() As PaletteButtonSpecStyle
        Get
            Return m_Type
        End Get
        Set(ByVal value As PaletteButtonSpecStyle)
            m_Type = value
            RaiseEvent TypeChanged(Me, EventArgs.Empty)
        End Set
    End Property

    Friend Sub PerformClick()
        RaiseEvent Click(Me, EventArgs.Empty)
    End Sub
End Class

Public Class ButtonSpecAny
    Inherits ButtonSpec
End Class

Public Class ButtonSpecHeaderGroup
    Inherits ButtonSpec
End Class

''' <summary>
''' The button specs of a control; each one added is handed to the owner, if any, to be shown.
''' </summary>
Public Class ButtonSpecCollection
    Inherits Collection(Of ButtonSpec)

    Private ReadOnly m_Added As Action(Of ButtonSpec)

    Friend Sub New(Optional ByVal added As Action(Of ButtonSpec) = Nothing)
        m_Added = added
    End Sub

    Public Sub AddRange(ByVal specs As ButtonSpec())
        For Each spec As ButtonSpec In specs
            Add(spec)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ButtonSpec)
        MyBase.InsertItem(index, item)
        If m_Added IsNot Nothing Then m_Added(item)
    End Sub
End Class

''' <summary>
''' A button spec as shown on its header: a flat button with an arrow that points by the spec's Type.
''' </summary>
Friend Class ButtonSpecView
    Inherits Button

    Friend ReadOnly Spec As ButtonSpec

    Friend Sub New(ByVal spec As ButtonSpec)
        Me.Spec = spec
        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
        Size = New Size(22, 22)
        TabStop = False
        AddHandler spec.TypeChanged, Sub() Invalidate()
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        Spec.PerformClick()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' A triangle pointing right, turned to the spec's direction about the button's centre.
        Dim angle As Single
        Select Case Spec.Type
            Case PaletteButtonSpecStyle.ArrowDown
                angle = 90
            Case PaletteButtonSpecStyle.ArrowLeft, PaletteButtonSpecStyle.Previous
                angle = 180
            Case PaletteButtonSpecStyle.ArrowUp
                angle = 270
        End Select
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.TranslateTransform(Width / 2.0F, Height / 2.0F)
        e.Graphics.RotateTransform(angle)
        e.Graphics.FillPolygon(Brushes.Black, New PointF() {New PointF(-2, -5), New PointF(-2, 5), New PointF(3, 0)})
    End Sub
End Class

''' <summary>
''' Heading, description and image of a header; a new heading or description redraws it.
''' </summary>
Public Class HeaderValues
    Private ReadOnly m_Owner As Control
    Private m_Heading As String = ""
    Private m_Description As String = ""

    Friend Sub New(ByVal owner As Control)
        m_Owner = owner
    End Sub

    Public Property Heading() As String
        Get
            Return m_Heading
        End Get
        Set(ByVal value As String)
            m_Heading = value
            m_Owner?.Invalidate()
        End Set
    End Property

    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set(ByVal value As String)
            m_Description = value
            m_Owner?.Invalidate()
        End Set
    End Property

    Public Property Image As Image
End Class

''' <summary>
''' A bar showing Values.Heading, then Values.Description, and its button specs at the far end:
''' across for Orientation Top or Bottom, upwards for Left or Right.
''' </summary>
Public Class KryptonHeader
    Inherits Control

    Private m_Orientation As VisualOrientation = VisualOrientation.Top

    ' Raised with the spec as sender after one of the shown button specs is clicked.
    Friend Event ButtonSpecClick As EventHandler

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        BackColor = Color.LightSteelBlue
        Values = New HeaderValues(Me)
        ButtonSpecs = New ButtonSpecCollection(AddressOf ShowButtonSpec)
    End Sub

    Public ReadOnly Property Values As HeaderValues
    Public ReadOnly Property ButtonSpecs As ButtonSpecCollection
    Public ReadOnly Property StateCommon As New PaletteTriple

    Public Property Orientation() As VisualOrientation
        Get
            Return m_Orientation
        End Get
        Set(ByVal value As VisualOrientation)
            m_Orientation = value
            For Each view As ButtonSpecView In Controls
                view.Dock = SpecDock()
            Next
            Invalidate()
        End Set
    End Property

    Private ReadOnly Property Vertical() As Boolean
        Get
            Return m_Orientation = VisualOrientation.Left OrElse m_Orientation = VisualOrientation.Right
        End Get
    End Property

    Private Function SpecDock() As DockStyle
        Return If(Vertical, DockStyle.Top, DockStyle.Right)
    End Function

    Private Sub ShowButtonSpec(ByVal spec As ButtonSpec)
        Dim view As New ButtonSpecView(spec) With {.Dock = SpecDock()}
        AddHandler view.Click, Sub() RaiseEvent ButtonSpecClick(spec, EventArgs.Empty)
        Controls.Add(view)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim length As Integer = Width
        Dim depth As Integer = Height
        If Vertical Then
            ' Turn the drawing a quarter left, so that the text reads upwards from the bottom.
            e.Graphics.TranslateTransform(0, Height)
            e.Graphics.RotateTransform(-90)
            length = Height
            depth = Width
        End If

        Dim area As New RectangleF(4, 0, length - 8 - ButtonSpecs.Count * 22, depth)
        Using bold As New Font(Font, FontStyle.Bold), brush As New SolidBrush(ForeColor), _
          format As New StringFormat(StringFormatFlags.NoWrap) With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
            e.Graphics.DrawString(Values.Heading, bold, brush, area, format)
            Dim headingWidth As Single = e.Graphics.MeasureString(Values.Heading, bold).Width + 6
            area.X += headingWidth
            area.Width -= headingWidth
            If area.Width > 0 Then e.Graphics.DrawString(Values.Description, Font, brush, area, format)
        End Using
    End Sub
End Class

''' <summary>
''' A group with a heading bar at HeaderPositionPrimary. An arrow button spec on the bar collapses the
''' group to its bar and expands it again; every change of Collapsed raises CollapsedChanged.
''' </summary>
Public Class KryptonHeaderGroup
    Inherits KryptonGroup

    Private ReadOnly m_Header As New KryptonHeader With {.Dock = DockStyle.Top, .Height = 25}
    Private m_Collapsed As Boolean
    Private m_ExpandedHeight As Integer

    Public Event CollapsedChanged As EventHandler

    Public Sub New()
        Controls.Add(m_Header)
        AddHandler m_Header.ButtonSpecClick, AddressOf HeaderButtonSpecClick
    End Sub

    Public Shadows ReadOnly Property StateCommon As New PaletteHeaderGroupState
    Public ReadOnly Property ValuesSecondary As New HeaderValues(Nothing)
    Public Property HeaderStylePrimary As HeaderStyle
    Public Property HeaderVisibleSecondary As Boolean

    Public ReadOnly Property ValuesPrimary() As HeaderValues
        Get
            Return m_Header.Values
        End Get
    End Property

    Public ReadOnly Property ButtonSpecs() As ButtonSpecCollection
        Get
            Return m_Header.ButtonSpecs
        End Get
    End Property

    Public Property HeaderPositionPrimary() As VisualOrientation
        Get
            Return m_Header.Orientation
        End Get
        Set(ByVal value As VisualOrientation)
            m_Header.Orientation = value
            ' DockStyle runs Top, Bottom, Left, Right from 1, VisualOrientation the same from 0.
            m_Header.Dock = CType(value + 1, DockStyle)
        End Set
    End Property

    Public Property Collapsed() As Boolean
        Get
            Return m_Collapsed
        End Get
        Set(ByVal value As Boolean)
            If value = m_Collapsed Then Return
            m_Collapsed = value
            If value Then m_ExpandedHeight = Height
            Panel.Visible = Not value
            Height = If(value, m_Header.Height, m_ExpandedHeight)
            RaiseEvent CollapsedChanged(Me, EventArgs.Empty)
        End Set
    End Property

    Private Sub HeaderButtonSpecClick(ByVal sender As Object, ByVal e As EventArgs)
        Select Case CType(sender, ButtonSpec).Type
            Case PaletteButtonSpecStyle.ArrowLeft, PaletteButtonSpecStyle.ArrowRight, _
              PaletteButtonSpecStyle.ArrowUp, PaletteButtonSpecStyle.ArrowDown
                Collapsed = Not Collapsed
        End Select
    End Sub
End Class
