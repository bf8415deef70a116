' Stand-in for the Krypton toolkit: the palette settings and enums that the project's forms set.
' Apart from a panel's or a border edge's back colour they are kept as plain values.

<Flags()> _
Public Enum PaletteDrawBorders
    None = 0
    Top = 1
    Bottom = 2
    Left = 4
    Right = 8
End Enum

Public Enum VisualOrientation
    Top
    Bottom
    Left
    Right
End Enum

Public Enum PaletteButtonSpecStyle
    ArrowLeft
    ArrowRight
    ArrowUp
    ArrowDown
    Previous
    [Next]
End Enum

Public Enum HeaderStyle
    Primary
    Secondary
End Enum

Public Enum PaletteGraphicsHint
    None
    AntiAlias
End Enum

Public Enum PaletteModeManager
    Office2007Silver
End Enum

Public Enum SeparatorStyle
    HighProfile
End Enum

' The designers set these by number only.
Public Enum PaletteColorStyle
    Inherit
End Enum

Public Enum PaletteImageStyle
    Inherit
End Enum

Public Enum PaletteBackStyle
    Inherit
End Enum

Public Enum PaletteButtonStyle
    Inherit
End Enum

Public Enum ButtonStyle
    Inherit
End Enum

''' <summary>
''' Back colours and image. Given an owner, Color1 is the owner's back colour.
''' </summary>
Public Class PaletteBack
    Private ReadOnly m_Owner As Control
    Private m_Color1 As Color

    Public Sub New(Optional ByVal owner As Control = Nothing)
        m_Owner = owner
    End Sub

    Public Property Color1() As Color
        Get
            Return m_Color1
        End Get
        Set(ByVal value As Color)
            m_Color1 = value
            If m_Owner IsNot Nothing Then m_Owner.BackColor = value
        End Set
    End Property

    Public Property Color2 As Color
    Public Property ColorStyle As PaletteColorStyle
    Public Property Image As Image
    Public Property ImageStyle As PaletteImageStyle
End Class

Public Class PaletteBorder
    Public Property Color1 As Color
    Public Property DrawBorders As PaletteDrawBorders
    Public Property GraphicsHint As PaletteGraphicsHint
    Public Property Rounding As Integer
End Class

Public Class PaletteContentText
    Public Property Color1 As Color
    Public Property Font As Font
End Class

Public Class PaletteContent
    Public ReadOnly Property ShortText As New PaletteContentText
End Class

Public Class PaletteTriple
    Public ReadOnly Property Back As New PaletteBack
    Public ReadOnly Property Border As New PaletteBorder
    Public ReadOnly Property Content As New PaletteContent
End Class

Public Class PaletteHeaderGroupState
    Inherits PaletteTriple
    Public ReadOnly Property HeaderPrimary As New PaletteTriple
End Class

Public Class PaletteSplitContainerState
    Inherits PaletteTriple
    Public ReadOnly Property Separator As New PaletteTriple
End Class

Public Class PaletteComboBoxState
    Public ReadOnly Property ComboBox As New PaletteTriple
End Class
