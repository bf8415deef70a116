' Stand-in for the Krypton toolkit: forms, panels, buttons and the check set, on plain Windows Forms.

Public Class KryptonForm
    Inherits Form
End Class

Public Class KryptonManager
    Inherits Component

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Property GlobalPaletteMode As PaletteModeManager
End Class

''' <summary>
''' A panel whose StateCommon.Color1 is its back colour, which may be transparent.
''' </summary>
Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        StateCommon = New PaletteBack(Me)
    End Sub

    Public ReadOnly Property StateCommon As PaletteBack

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>
''' A thin line: the designer gives its size, StateCommon.Color1 its colour.
''' </summary>
Public Class KryptonBorderEdge
    Inherits Control

    Public Sub New()
        StateCommon = New PaletteBack(Me)
        BackColor = Color.DarkGray
    End Sub

    Public ReadOnly Property StateCommon As PaletteBack
    Public Property Orientation As Orientation
End Class

''' <summary>
''' A group whose content goes into Panel.
''' </summary>
Public Class KryptonGroup
    Inherits Control
    Implements ISupportInitialize

    Public Sub New()
        Controls.Add(Panel)
    End Sub

    Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}
    Public ReadOnly Property StateCommon As New PaletteTriple
    Public Property GroupBackStyle As PaletteBackStyle

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>
''' A real splitter whose two sides hold a KryptonPanel each.
''' </summary>
Public Class KryptonSplitContainer
    Inherits SplitContainer

    Public Sub New()
        MyBase.Panel1.Controls.Add(Panel1)
        MyBase.Panel2.Controls.Add(Panel2)
    End Sub

    Public Shadows ReadOnly Property Panel1 As New KryptonPanel With {.Dock = DockStyle.Fill}
    Public Shadows ReadOnly Property Panel2 As New KryptonPanel With {.Dock = DockStyle.Fill}
    Public ReadOnly Property StateCommon As New PaletteSplitContainerState
    Public Property SeparatorStyle As SeparatorStyle
End Class

Public Class KryptonComboBox
    Inherits ComboBox

    Public ReadOnly Property ButtonSpecs As New ButtonSpecCollection
    Public ReadOnly Property StateCommon As New PaletteComboBoxState
End Class

Public Class ImageStates
    Public Property ImageCheckedNormal As Image
    Public Property ImageCheckedPressed As Image
    Public Property ImageCheckedTracking As Image
End Class

''' <summary>
''' The values of a button: Text is the text it shows.
''' </summary>
Public Class ButtonValues
    Private ReadOnly m_Owner As Control

    Friend Sub New(ByVal owner As Control)
        m_Owner = owner
    End Sub

    Public Property Text() As String
        Get
            Return m_Owner.Text
        End Get
        Set(ByVal value As String)
            m_Owner.Text = value
        End Set
    End Property

    Public Property ExtraText As String
    Public Property Image As Image
    Public ReadOnly Property ImageStates As New ImageStates
End Class

Public Class KryptonButton
    Inherits Button

    Public Sub New()
        Values = New ButtonValues(Me)
    End Sub

    Public ReadOnly Property Values As ButtonValues
    Public ReadOnly Property StateCommon As New PaletteTriple
End Class

''' <summary>
''' A button that stays down while Checked; a click toggles it.
''' </summary>
Public Class KryptonCheckButton
    Inherits KryptonButton

    Private m_Checked As Boolean

    Public Property ButtonStyle As ButtonStyle

    Public Property Checked() As Boolean
        Get
            Return m_Checked
        End Get
        Set(ByVal value As Boolean)
            m_Checked = value
            BackColor = If(value, SystemColors.ControlDark, SystemColors.Control)
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        Checked = Not Checked
        MyBase.OnClick(e)
    End Sub
End Class

''' <summary>
''' Keeps one of its CheckButtons checked: a click on one checks it alone, and a click on the checked
''' one leaves it checked.
''' </summary>
Public Class KryptonCheckSet
    Inherits Component

    Private m_CheckedButton As KryptonCheckButton

    Public Event CheckedButtonChanged As EventHandler

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
        AddHandler CheckButtons.CollectionChanged, _
          Sub(sender, e)
              For Each button As KryptonCheckButton In e.NewItems
                  AddHandler button.Click, Sub() CheckedButton = button
              Next
          End Sub
    End Sub

    Public ReadOnly Property CheckButtons As New ObservableCollection(Of KryptonCheckButton)

    Public Property CheckedButton() As KryptonCheckButton
        Get
            Return m_CheckedButton
        End Get
        Set(ByVal value As KryptonCheckButton)
            For Each button As KryptonCheckButton In CheckButtons
                button.Checked = button Is value
            Next
            If value IsNot m_CheckedButton Then
                m_CheckedButton = value
                RaiseEvent CheckedButtonChanged(Me, EventArgs.Empty)
            End If
        End Set
    End Property
End Class
