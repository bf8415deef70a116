<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.BtnReadAloud = New System.Windows.Forms.ToolStripButton()
        Me.tsText = New System.Windows.Forms.ToolStrip()
        Me.BtnChangeCase = New System.Windows.Forms.ToolStripDropDownButton()
        Me.StatusText = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblStatusHelp = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.rtfMain = New System.Windows.Forms.RichTextBox()
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.pnlMain = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlBody = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.splMain = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.GrbNavigation = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.pnlVoiceOptions = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.ComboVoice = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.SpecVoiceBack = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.SpecVoiceForward = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.NavBorder3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.BtnOptions = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.NavBorder2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.BtnCharacter = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.NavBorder1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.NavHeader = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.BtnSpecNavCollapse = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.HeaderClock = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BtnSpecCollapseClock = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.pnlClock = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.GrbEditor = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnStatusEncoding = New System.Windows.Forms.ToolStripDropDownButton()
        Me.mnuEncDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEncSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEnc1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnc2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnc3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnc4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnc5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnc6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnc7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEnc8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEncSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEncCustom = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.mnuConvert = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConvChangeCase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUppercase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLowercase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAlternateCase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAboutResource = New System.Windows.Forms.ToolStripMenuItem()
        Me.NavCheckSet = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DisplayUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DigitalClock = New Rebar.Extended.ConcreteDigital()
        Me.tsMain.SuspendLayout()
        Me.tsText.SuspendLayout()
        Me.StatusText.SuspendLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.splMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splMain.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splMain.Panel1.SuspendLayout()
        CType(Me.splMain.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splMain.Panel2.SuspendLayout()
        Me.splMain.SuspendLayout()
        CType(Me.GrbNavigation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrbNavigation.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrbNavigation.Panel.SuspendLayout()
        Me.GrbNavigation.SuspendLayout()
        CType(Me.pnlVoiceOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVoiceOptions.SuspendLayout()
        CType(Me.HeaderClock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderClock.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderClock.Panel.SuspendLayout()
        Me.HeaderClock.SuspendLayout()
        CType(Me.pnlClock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlClock.SuspendLayout()
        CType(Me.GrbEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrbEditor.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrbEditor.Panel.SuspendLayout()
        Me.GrbEditor.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsMain
        '
        Me.tsMain.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnReadAloud})
        Me.tsMain.Location = New System.Drawing.Point(5, 24)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(782, 55)
        Me.tsMain.TabIndex = 2
        '
        'BtnReadAloud
        '
        Me.BtnReadAloud.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnReadAloud.Image = CType(resources.GetObject("BtnReadAloud.Image"), System.Drawing.Image)
        Me.BtnReadAloud.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnReadAloud.Name = "BtnReadAloud"
        Me.BtnReadAloud.Size = New System.Drawing.Size(52, 52)
        Me.BtnReadAloud.Text = "ToolStripButton1"
        '
        'tsText
        '
        Me.tsText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tsText.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsText.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnChangeCase})
        Me.tsText.Location = New System.Drawing.Point(5, 79)
        Me.tsText.Name = "tsText"
        Me.tsText.Size = New System.Drawing.Size(782, 25)
        Me.tsText.TabIndex = 3
        '
        'BtnChangeCase
        '
        Me.BtnChangeCase.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnChangeCase.Image = CType(resources.GetObject("BtnChangeCase.Image"), System.Drawing.Image)
        Me.BtnChangeCase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnChangeCase.Name = "BtnChangeCase"
        Me.BtnChangeCase.Size = New System.Drawing.Size(29, 22)
        Me.BtnChangeCase.Text = "Change Case"
        '
        'StatusText
        '
        Me.StatusText.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.StatusText.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.LblStatusHelp, Me.ToolStripStatusLabel7})
        Me.StatusText.Location = New System.Drawing.Point(0, 633)
        Me.StatusText.Name = "StatusText"
        Me.StatusText.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusText.Size = New System.Drawing.Size(792, 33)
        Me.StatusText.TabIndex = 5
        Me.StatusText.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(34, 28)
        '
        'LblStatusHelp
        '
        Me.LblStatusHelp.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblStatusHelp.Image = CType(resources.GetObject("LblStatusHelp.Image"), System.Drawing.Image)
        Me.LblStatusHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LblStatusHelp.Name = "LblStatusHelp"
        Me.LblStatusHelp.Size = New System.Drawing.Size(318, 28)
        Me.LblStatusHelp.Text = "Wecome to Concrete Voice  © 2008 Sample Softworks"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel7.Image = CType(resources.GetObject("ToolStripStatusLabel7.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripStatusLabel7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel7.Margin = New System.Windows.Forms.Padding(0, 3, 5, 2)
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.ToolStripStatusLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(420, 28)
        Me.ToolStripStatusLabel7.Spring = True
        Me.ToolStripStatusLabel7.Text = "Weather System"
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripStatusLabel7.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'rtfMain
        '
        Me.rtfMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtfMain.Location = New System.Drawing.Point(0, 10)
        Me.rtfMain.Name = "rtfMain"
        Me.rtfMain.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.rtfMain.Size = New System.Drawing.Size(526, 478)
        Me.rtfMain.TabIndex = 0
        Me.rtfMain.Text = ""
        '
        'KryptonManager
        '
        Me.KryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlBody)
        Me.pnlMain.Controls.Add(Me.tsText)
        Me.pnlMain.Controls.Add(Me.tsMain)
        Me.pnlMain.Controls.Add(Me.MainMenu)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Padding = New System.Windows.Forms.Padding(5, 0, 5, 5)
        Me.pnlMain.Size = New System.Drawing.Size(792, 633)
        Me.pnlMain.StateCommon.Color2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlMain.StateCommon.ColorStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.pnlMain.TabIndex = 6
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.splMain)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(5, 104)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnlBody.Size = New System.Drawing.Size(782, 524)
        Me.pnlBody.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.pnlBody.TabIndex = 6
        '
        'splMain
        '
        Me.splMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.splMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splMain.Location = New System.Drawing.Point(0, 5)
        Me.splMain.Name = "splMain"
        '
        'splMain.Panel1
        '
        Me.splMain.Panel1.Controls.Add(Me.GrbNavigation)
        '
        'splMain.Panel2
        '
        Me.splMain.Panel2.Controls.Add(Me.GrbEditor)
        Me.splMain.Panel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.splMain.SeparatorStyle = ComponentFactory.Krypton.Toolkit.SeparatorStyle.HighProfile
        Me.splMain.Size = New System.Drawing.Size(782, 519)
        Me.splMain.SplitterDistance = 245
        Me.splMain.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.splMain.StateCommon.Separator.Back.Color1 = System.Drawing.Color.Transparent
        Me.splMain.TabIndex = 0
        '
        'GrbNavigation
        '
        Me.GrbNavigation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrbNavigation.Location = New System.Drawing.Point(0, 0)
        Me.GrbNavigation.Name = "GrbNavigation"
        '
        'GrbNavigation.Panel
        '
        Me.GrbNavigation.Panel.Controls.Add(Me.pnlVoiceOptions)
        Me.GrbNavigation.Panel.Controls.Add(Me.NavBorder3)
        Me.GrbNavigation.Panel.Controls.Add(Me.BtnOptions)
        Me.GrbNavigation.Panel.Controls.Add(Me.NavBorder2)
        Me.GrbNavigation.Panel.Controls.Add(Me.BtnCharacter)
        Me.GrbNavigation.Panel.Controls.Add(Me.NavBorder1)
        Me.GrbNavigation.Panel.Controls.Add(Me.NavHeader)
        Me.GrbNavigation.Panel.Controls.Add(Me.HeaderClock)
        Me.GrbNavigation.Size = New System.Drawing.Size(245, 519)
        Me.GrbNavigation.StateCommon.Border.Color1 = System.Drawing.Color.Black
        Me.GrbNavigation.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GrbNavigation.TabIndex = 0
        '
        'pnlVoiceOptions
        '
        Me.pnlVoiceOptions.AutoScroll = True
        Me.pnlVoiceOptions.Controls.Add(Me.ComboVoice)
        Me.pnlVoiceOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlVoiceOptions.Location = New System.Drawing.Point(0, 28)
        Me.pnlVoiceOptions.Name = "pnlVoiceOptions"
        Me.pnlVoiceOptions.Size = New System.Drawing.Size(243, 310)
        Me.pnlVoiceOptions.StateCommon.Image = CType(resources.GetObject("pnlVoiceOptions.StateCommon.Image"), System.Drawing.Image)
        Me.pnlVoiceOptions.StateCommon.ImageStyle = CType(9, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.pnlVoiceOptions.TabIndex = 15
        '
        'ComboVoice
        '
        Me.ComboVoice.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.SpecVoiceBack, Me.SpecVoiceForward})
        Me.ComboVoice.DropDownWidth = 214
        Me.ComboVoice.FormattingEnabled = False
        Me.ComboVoice.Location = New System.Drawing.Point(6, 24)
        Me.ComboVoice.Name = "ComboVoice"
        Me.ComboVoice.Size = New System.Drawing.Size(211, 22)
        Me.ComboVoice.StateCommon.ComboBox.Border.Color1 = System.Drawing.Color.Black
        Me.ComboVoice.StateCommon.ComboBox.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.ComboVoice.TabIndex = 14
        '
        'SpecVoiceBack
        '
        Me.SpecVoiceBack.ExtraText = ""
        Me.SpecVoiceBack.Image = Nothing
        Me.SpecVoiceBack.Style = CType(1, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.SpecVoiceBack.Text = ""
        Me.SpecVoiceBack.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Previous
        Me.SpecVoiceBack.UniqueName = "22A8BCE308A54D4A22A8BCE308A54D4A"
        '
        'SpecVoiceForward
        '
        Me.SpecVoiceForward.ExtraText = ""
        Me.SpecVoiceForward.Image = Nothing
        Me.SpecVoiceForward.Style = CType(1, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.SpecVoiceForward.Text = ""
        Me.SpecVoiceForward.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.SpecVoiceForward.UniqueName = "B4C77CAF830142E5B4C77CAF830142E5"
        '
        'NavBorder3
        '
        Me.NavBorder3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NavBorder3.Location = New System.Drawing.Point(0, 338)
        Me.NavBorder3.Name = "NavBorder3"
        Me.NavBorder3.Size = New System.Drawing.Size(243, 1)
        Me.NavBorder3.TabIndex = 13
        Me.NavBorder3.Text = "KryptonBorderEdge1"
        '
        'BtnOptions
        '
        Me.BtnOptions.ButtonStyle = CType(6, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.BtnOptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnOptions.Location = New System.Drawing.Point(0, 339)
        Me.BtnOptions.Name = "BtnOptions"
        Me.BtnOptions.Size = New System.Drawing.Size(243, 40)
        Me.BtnOptions.TabIndex = 12
        Me.BtnOptions.Text = "Options"
        Me.BtnOptions.Values.ExtraText = ""
        Me.BtnOptions.Values.Image = CType(resources.GetObject("BtnOptions.Values.Image"), System.Drawing.Image)
        Me.BtnOptions.Values.Text = "Options"
        '
        'NavBorder2
        '
        Me.NavBorder2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NavBorder2.Location = New System.Drawing.Point(0, 379)
        Me.NavBorder2.Name = "NavBorder2"
        Me.NavBorder2.Size = New System.Drawing.Size(243, 1)
        Me.NavBorder2.TabIndex = 11
        Me.NavBorder2.Text = "KryptonBorderEdge1"
        '
        'BtnCharacter
        '
        Me.BtnCharacter.ButtonStyle = CType(6, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.BtnCharacter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnCharacter.Location = New System.Drawing.Point(0, 380)
        Me.BtnCharacter.Name = "BtnCharacter"
        Me.BtnCharacter.Size = New System.Drawing.Size(243, 40)
        Me.BtnCharacter.TabIndex = 10
        Me.BtnCharacter.Text = "Character"
        Me.BtnCharacter.Values.ExtraText = ""
        Me.BtnCharacter.Values.Image = CType(resources.GetObject("BtnCharacter.Values.Image"), System.Drawing.Image)
        Me.BtnCharacter.Values.Text = "Character"
        '
        'NavBorder1
        '
        Me.NavBorder1.Dock = System.Windows.Forms.DockStyle.Top
        Me.NavBorder1.Location = New System.Drawing.Point(0, 27)
        Me.NavBorder1.Name = "NavBorder1"
        Me.NavBorder1.Size = New System.Drawing.Size(243, 1)
        Me.NavBorder1.TabIndex = 1
        Me.NavBorder1.Text = "KryptonBorderEdge1"
        '
        'NavHeader
        '
        Me.NavHeader.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.BtnSpecNavCollapse})
        Me.NavHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.NavHeader.Location = New System.Drawing.Point(0, 0)
        Me.NavHeader.Name = "NavHeader"
        Me.NavHeader.Size = New System.Drawing.Size(243, 27)
        Me.NavHeader.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.NavHeader.TabIndex = 0
        Me.NavHeader.Text = "Options"
        Me.NavHeader.Values.Description = ""
        Me.NavHeader.Values.Heading = "Options"
        Me.NavHeader.Values.Image = Nothing
        '
        'BtnSpecNavCollapse
        '
        Me.BtnSpecNavCollapse.ExtraText = ""
        Me.BtnSpecNavCollapse.Image = Nothing
        Me.BtnSpecNavCollapse.Text = ""
        Me.BtnSpecNavCollapse.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.ArrowLeft
        Me.BtnSpecNavCollapse.UniqueName = "D93166B16E6C4358D93166B16E6C4358"
        '
        'HeaderClock
        '
        Me.HeaderClock.AutoSize = True
        Me.HeaderClock.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.BtnSpecCollapseClock})
        Me.HeaderClock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HeaderClock.HeaderPositionPrimary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Bottom
        Me.HeaderClock.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.HeaderClock.HeaderVisibleSecondary = False
        Me.HeaderClock.Location = New System.Drawing.Point(0, 420)
        Me.HeaderClock.Name = "HeaderClock"
        '
        'HeaderClock.Panel
        '
        Me.HeaderClock.Panel.Controls.Add(Me.pnlClock)
        Me.HeaderClock.Size = New System.Drawing.Size(243, 97)
        Me.HeaderClock.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top
        Me.HeaderClock.StateCommon.HeaderPrimary.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top
        Me.HeaderClock.StateCommon.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.HeaderClock.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderClock.TabIndex = 1
        Me.HeaderClock.Text = "Friday, August 08, 2008"
        Me.HeaderClock.ValuesPrimary.Description = ""
        Me.HeaderClock.ValuesPrimary.Heading = "Friday, August 08, 2008"
        Me.HeaderClock.ValuesPrimary.Image = CType(resources.GetObject("HeaderClock.ValuesPrimary.Image"), System.Drawing.Image)
        Me.HeaderClock.ValuesSecondary.Description = ""
        Me.HeaderClock.ValuesSecondary.Heading = "Friday, August 08, 2008"
        Me.HeaderClock.ValuesSecondary.Image = Nothing
        '
        'BtnSpecCollapseClock
        '
        Me.BtnSpecCollapseClock.ExtraText = ""
        Me.BtnSpecCollapseClock.Image = Nothing
        Me.BtnSpecCollapseClock.Text = ""
        Me.BtnSpecCollapseClock.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.ArrowDown
        Me.BtnSpecCollapseClock.UniqueName = "A62D7CB5D3064631A62D7CB5D3064631"
        '
        'pnlClock
        '
        Me.pnlClock.Controls.Add(Me.DigitalClock)
        Me.pnlClock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlClock.Location = New System.Drawing.Point(0, -1)
        Me.pnlClock.Name = "pnlClock"
        Me.pnlClock.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlClock.Size = New System.Drawing.Size(243, 70)
        Me.pnlClock.StateCommon.Color1 = System.Drawing.Color.Black
        Me.pnlClock.StateCommon.Color2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlClock.StateCommon.ColorStyle = CType(28, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.pnlClock.TabIndex = 14
        '
        'GrbEditor
        '
        Me.GrbEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrbEditor.GroupBackStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.GrbEditor.Location = New System.Drawing.Point(0, 0)
        Me.GrbEditor.Name = "GrbEditor"
        '
        'GrbEditor.Panel
        '
        Me.GrbEditor.Panel.Controls.Add(Me.rtfMain)
        Me.GrbEditor.Panel.Controls.Add(Me.ToolStrip1)
        Me.GrbEditor.Panel.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.GrbEditor.Size = New System.Drawing.Size(532, 519)
        Me.GrbEditor.StateCommon.Border.Color1 = System.Drawing.Color.Black
        Me.GrbEditor.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.GrbEditor.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.GrbEditor.StateCommon.Border.Rounding = 5
        Me.GrbEditor.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnStatusEncoding})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 488)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(526, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'BtnStatusEncoding
        '
        Me.BtnStatusEncoding.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnStatusEncoding.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEncDefault, Me.mnuEncSep1, Me.mnuEnc1, Me.mnuEnc2, Me.mnuEnc3, Me.mnuEnc4, Me.mnuEnc5, Me.mnuEnc6, Me.mnuEnc7, Me.mnuEnc8, Me.mnuEncSep2, Me.mnuEncCustom})
        Me.BtnStatusEncoding.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnStatusEncoding.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnStatusEncoding.Name = "BtnStatusEncoding"
        Me.BtnStatusEncoding.Size = New System.Drawing.Size(69, 22)
        Me.BtnStatusEncoding.Text = "Encoding"
        '
        'mnuEncDefault
        '
        Me.mnuEncDefault.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEncDefault.Name = "mnuEncDefault"
        Me.mnuEncDefault.Size = New System.Drawing.Size(152, 22)
        Me.mnuEncDefault.Text = "Default"
        '
        'mnuEncSep1
        '
        Me.mnuEncSep1.Name = "mnuEncSep1"
        Me.mnuEncSep1.Size = New System.Drawing.Size(149, 6)
        '
        'mnuEnc1
        '
        Me.mnuEnc1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc1.Name = "mnuEnc1"
        Me.mnuEnc1.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc1.Text = "1"
        '
        'mnuEnc2
        '
        Me.mnuEnc2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc2.Name = "mnuEnc2"
        Me.mnuEnc2.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc2.Text = "2"
        '
        'mnuEnc3
        '
        Me.mnuEnc3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc3.Name = "mnuEnc3"
        Me.mnuEnc3.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc3.Text = "3"
        '
        'mnuEnc4
        '
        Me.mnuEnc4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc4.Name = "mnuEnc4"
        Me.mnuEnc4.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc4.Text = "4"
        '
        'mnuEnc5
        '
        Me.mnuEnc5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc5.Name = "mnuEnc5"
        Me.mnuEnc5.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc5.Text = "5"
        '
        'mnuEnc6
        '
        Me.mnuEnc6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc6.Name = "mnuEnc6"
        Me.mnuEnc6.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc6.Text = "6"
        '
        'mnuEnc7
        '
        Me.mnuEnc7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc7.Name = "mnuEnc7"
        Me.mnuEnc7.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc7.Text = "7"
        '
        'mnuEnc8
        '
        Me.mnuEnc8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuEnc8.Name = "mnuEnc8"
        Me.mnuEnc8.Size = New System.Drawing.Size(152, 22)
        Me.mnuEnc8.Text = "8"
        '
        'mnuEncSep2
        '
        Me.mnuEncSep2.Name = "mnuEncSep2"
        Me.mnuEncSep2.Size = New System.Drawing.Size(149, 6)
        '
        'mnuEncCustom
        '
        Me.mnuEncCustom.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuEncCustom.Name = "mnuEncCustom"
        Me.mnuEncCustom.Size = New System.Drawing.Size(152, 22)
        Me.mnuEncCustom.Text = "Custom . . ."
        '
        'MainMenu
        '
        Me.MainMenu.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuConvert, Me.mnuAbout})
        Me.MainMenu.Location = New System.Drawing.Point(5, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(782, 24)
        Me.MainMenu.TabIndex = 2
        '
        'mnuConvert
        '
        Me.mnuConvert.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuConvChangeCase})
        Me.mnuConvert.Name = "mnuConvert"
        Me.mnuConvert.Size = New System.Drawing.Size(59, 20)
        Me.mnuConvert.Text = "&Convert"
        '
        'mnuConvChangeCase
        '
        Me.mnuConvChangeCase.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUppercase, Me.mnuLowercase, Me.mnuAlternateCase})
        Me.mnuConvChangeCase.Image = CType(resources.GetObject("mnuConvChangeCase.Image"), System.Drawing.Image)
        Me.mnuConvChangeCase.Name = "mnuConvChangeCase"
        Me.mnuConvChangeCase.Size = New System.Drawing.Size(148, 22)
        Me.mnuConvChangeCase.Text = "Change &Case"
        '
        'mnuUppercase
        '
        Me.mnuUppercase.Name = "mnuUppercase"
        Me.mnuUppercase.Size = New System.Drawing.Size(159, 22)
        Me.mnuUppercase.Text = "UPPERCASE"
        '
        'mnuLowercase
        '
        Me.mnuLowercase.Name = "mnuLowercase"
        Me.mnuLowercase.Size = New System.Drawing.Size(159, 22)
        Me.mnuLowercase.Text = "lowercase"
        '
        'mnuAlternateCase
        '
        Me.mnuAlternateCase.Name = "mnuAlternateCase"
        Me.mnuAlternateCase.Size = New System.Drawing.Size(159, 22)
        Me.mnuAlternateCase.Text = "&aLtErNaTe CaSe"
        '
        'mnuAbout
        '
        Me.mnuAbout.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAboutResource})
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(51, 20)
        Me.mnuAbout.Text = "About"
        '
        'mnuAboutResource
        '
        Me.mnuAboutResource.Name = "mnuAboutResource"
        Me.mnuAboutResource.Size = New System.Drawing.Size(137, 22)
        Me.mnuAboutResource.Text = "Resource..."
        '
        'NavCheckSet
        '
        Me.NavCheckSet.CheckButtons.Add(Me.BtnOptions)
        Me.NavCheckSet.CheckButtons.Add(Me.BtnCharacter)
        '
        'ClockTimer
        '
        Me.ClockTimer.Enabled = True
        Me.ClockTimer.Interval = 1000
        '
        'DisplayUpdateTimer
        '
        Me.DisplayUpdateTimer.Enabled = True
        Me.DisplayUpdateTimer.Interval = 10000
        '
        'DigitalClock
        '
        Me.DigitalClock.BackColor = System.Drawing.Color.Transparent
        Me.DigitalClock.DigitColor = System.Drawing.Color.PaleGoldenrod
        Me.DigitalClock.DigitText = "12:00:00"
        Me.DigitalClock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalClock.Location = New System.Drawing.Point(8, 8)
        Me.DigitalClock.Name = "DigitalClock"
        Me.DigitalClock.Size = New System.Drawing.Size(227, 54)
        Me.DigitalClock.TabIndex = 0
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(792, 666)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.StatusText)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "Concrete Voice"
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.tsText.ResumeLayout(False)
        Me.tsText.PerformLayout()
        Me.StatusText.ResumeLayout(False)
        Me.StatusText.PerformLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.pnlBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        CType(Me.splMain.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splMain.Panel1.ResumeLayout(False)
        CType(Me.splMain.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splMain.Panel2.ResumeLayout(False)
        CType(Me.splMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splMain.ResumeLayout(False)
        CType(Me.GrbNavigation.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbNavigation.Panel.ResumeLayout(False)
        Me.GrbNavigation.Panel.PerformLayout()
        CType(Me.GrbNavigation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbNavigation.ResumeLayout(False)
        CType(Me.pnlVoiceOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVoiceOptions.ResumeLayout(False)
        CType(Me.HeaderClock.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderClock.Panel.ResumeLayout(False)
        CType(Me.HeaderClock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderClock.ResumeLayout(False)
        CType(Me.pnlClock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlClock.ResumeLayout(False)
        CType(Me.GrbEditor.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbEditor.Panel.ResumeLayout(False)
        Me.GrbEditor.Panel.PerformLayout()
        CType(Me.GrbEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbEditor.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnReadAloud As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsText As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusText As System.Windows.Forms.StatusStrip
    Friend WithEvents rtfMain As System.Windows.Forms.RichTextBox
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlBody As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuConvert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConvChangeCase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUppercase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLowercase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAlternateCase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents splMain As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents GrbEditor As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents GrbNavigation As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents NavHeader As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents NavBorder1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents NavCheckSet As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents BtnSpecNavCollapse As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents DigitalClock As Rebar.Extended.ConcreteDigital
    Friend WithEvents NavBorder3 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents BtnOptions As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents NavBorder2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents BtnCharacter As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents DisplayUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents HeaderClock As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BtnSpecCollapseClock As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents pnlClock As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents LblStatusHelp As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAboutResource As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboVoice As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents SpecVoiceBack As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents SpecVoiceForward As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents pnlVoiceOptions As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents BtnStatusEncoding As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents mnuEncDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEncSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEnc1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnc2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnc3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnc4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnc5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnc6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnc7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnc8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEncSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEncCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnChangeCase As System.Windows.Forms.ToolStripDropDownButton


End Class
