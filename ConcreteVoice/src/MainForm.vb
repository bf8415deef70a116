Imports Rebar.Extended
Imports ComponentFactory.Krypton.Toolkit
Imports Rebar.ConcreteStrings

''' <summary>
''' Main window with the editor, a collapsible navigation panel holding the clock, and an encoding
''' drop-down below the editor.
''' </summary>
Public Class MainForm
    ' Strings Tools
    Private ConStrings As New ClsStrings
    ' Encoding Tools
    Private ConEncoding As New ClsEncoding
    ' Clock Update Control
    Private m_UpdateClockDisplay As Boolean = True

#Region "Form Control Code"
    ' Default Form Load Code
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Us this space to add custom run time code which must execute each time on start up.

        ' Build the Clock
        GetTimeAndDate()

        ' Update the Encoding Menu to show what Character Sets are available.
        SetEncStatusMenus()

    End Sub

    ' Adds Support for Alternate Case Conversions
    Private Sub mnuAlternateCase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlternateCase.Click
        ' Only the selected text is replaced, and the rest of the document is left as it is.
        rtfMain.SelectedText = ConStrings.ToAlternateCase(rtfMain.SelectedText, True, True)
    End Sub

    ' Allow changes to the Selected Checkbutton, then updates the Navigation Header 
    Private Sub NavCheckSet_CheckedButtonChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavCheckSet.CheckedButtonChanged
        ' The collapsed panel builds its description from this heading, so it names whichever
        ' button was last checked.
        NavHeader.Values.Heading = NavCheckSet.CheckedButton.Values.Text
    End Sub

    ' Updates the Controls to Minimize or Maximize the Panel based on Button State.
    Private Sub BtnSpecNavCollapse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSpecNavCollapse.Click
        'Suspend the Form Layout 
        splMain.SuspendLayout()
        ' Both layouts stay suspended until the ResumeLayout calls at the end, so the orientation,
        ' dock, width and visibility changes are laid out together rather than one by one.
        GrbNavigation.SuspendLayout()

        ' Test to see if the Navigation Header is vertical.
        If NavHeader.Orientation = VisualOrientation.Top Then
            ' The Panel is Vertical.
            ' Set it to be Horizontal.
            NavHeader.Orientation = VisualOrientation.Left

            ' Shrink the Panel.
            Me.splMain.SplitterDistance = 30

            ' Set the Header to Fill the Group Panel
            NavHeader.Dock = DockStyle.Fill

            ' Hide the Header Borders so that just the Blue Bar Shows.  The 1 Line Item "KryptonBorderEdge1" is a bug.  It must fixed manually. 
            NavBorder1.Visible = False
            NavBorder2.Visible = False
            NavBorder3.Visible = False

            ' Hide the Option Buttons.
            BtnOptions.Visible = False
            BtnCharacter.Visible = False
            pnlVoiceOptions.Visible = False

            ' Hide the Header Group (The Digital Clock is stored in the Header Group)
            HeaderClock.Visible = False

            ' Hide the Header Description so just the blue bar and button shows.
            NavHeader.Values.Description = "Please expand this panel to view the " & NavHeader.Values.Heading & "."

            ' Update the expand/contract button.
            BtnSpecNavCollapse.Type = PaletteButtonSpecStyle.ArrowRight

            ' Start the Display Update Timer
            DisplayUpdateTimer.Enabled = True
        Else
            ' The Panel is horizontal;
            ' Set the Header to Vertical.
            NavHeader.Orientation = VisualOrientation.Top

            ' Set the Width of the Panel
            Me.splMain.SplitterDistance = 200

            ' Set the dock to top so the striped panel appears.
            NavHeader.Dock = DockStyle.Top

            ' Show the Header Borders so that just the Blue Bar Shows.  The 1 Line Item "KryptonBorderEdge1" is a bug.  It must fixed manually. 
            NavBorder1.Visible = True
            NavBorder2.Visible = True
            NavBorder3.Visible = True

            ' Show the Option Buttons.
            BtnOptions.Visible = True
            BtnCharacter.Visible = True
            pnlVoiceOptions.Visible = True

            ' Show the Header Group (The Digital Clock is stored in the Header Group)
            HeaderClock.Visible = True

            ' Show Header Description.
            NavHeader.Values.Description = ""

            ' Update the expand/contract button.
            BtnSpecNavCollapse.Type = PaletteButtonSpecStyle.ArrowLeft

            ' Stop the Display Update Timer
            DisplayUpdateTimer.Enabled = False
        End If

        'Resume the Form Layout Logic
        splMain.ResumeLayout()
        GrbNavigation.ResumeLayout()
    End Sub

    ' Updates the Date and Time with each tick of the Timer.
    Private Sub ClockTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        ' ClockTimer runs every 1000 ms and is enabled at design time, so the clock updates once a
        ' second from start-up.
        GetTimeAndDate()
    End Sub

    ''' <summary>
    ''' Redraw at once on collapse or expand, so the heading does not show the wrong value for up to
    ''' a second until the next tick.
    ''' </summary>
    Private Sub HeaderClock_CollapsedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeaderClock.CollapsedChanged
        GetTimeAndDate()
    End Sub

    ''' <summary>
    ''' When the clock group is collapsed only its heading shows, so the time goes there. When
    ''' expanded, the digit display takes the time and the heading takes the long date.
    ''' </summary>
    Private Sub GetTimeAndDate()
        If HeaderClock.Collapsed Then
            HeaderClock.ValuesPrimary.Heading = Now.ToLongTimeString
        Else
            DigitalClock.DigitText = Now.ToLongTimeString
            HeaderClock.ValuesPrimary.Heading = Now.ToLongDateString
        End If

    End Sub
#End Region

#Region "Encoding Menu Code"
    ' Update the Text Encoding to the default encoding used by the current vista user.
    Private Sub mnuEncDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEncDefault.Click
        ' Set the Encoding to Default (which is denoted with a 0 size integer value)
        ConEncoding.EncoderCodePage = 0

        RefreshStatusBar()
    End Sub

    ''' <summary>
    ''' mnuEnc1 to mnuEnc8 take these code pages in the order listed, replacing the designer texts
    ''' "1" to "8". The menu items and this list must change together.
    ''' </summary>
    Private Sub SetEncStatusMenus()
        ' Update the values to show the Charset values.

        ' Default COdepage
        mnuEncDefault.Text = ConEncoding.GetEncodingDisplayName(0)

        ' 20 Most Popular Codepages from the Following Link
        ' http://msdn.microsoft.com/en-us/library/ms776446(VS.85).aspx

        mnuEnc1.Text = ConEncoding.GetEncodingDisplayName(1200)
        mnuEnc2.Text = ConEncoding.GetEncodingDisplayName(1201)
        mnuEnc3.Text = ConEncoding.GetEncodingDisplayName(1252)
        mnuEnc4.Text = ConEncoding.GetEncodingDisplayName(12000)
        mnuEnc5.Text = ConEncoding.GetEncodingDisplayName(12001)
        mnuEnc6.Text = ConEncoding.GetEncodingDisplayName(20127)
        mnuEnc7.Text = ConEncoding.GetEncodingDisplayName(65000)
        mnuEnc8.Text = ConEncoding.GetEncodingDisplayName(65001)

        ' Replaces the designer text "Encoding" with the name of the current code page at
        ' start-up.
        RefreshStatusBar()
    End Sub

    ''' <summary>
    ''' Code page 0 gives the name of the default encoding, as used for mnuEncDefault.
    ''' </summary>
    Private Sub RefreshStatusBar()
        ' Update the Encoding Text to match the Current Encoding.
        BtnStatusEncoding.Text = ConEncoding.GetEncodingDisplayName(CInt(ConEncoding.EncoderCodePage))

    End Sub

    ''' <summary>
    ''' The status bar is re-read whatever result the dialog returns, including Cancel.
    ''' </summary>
    Private Sub mnuEncCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEncCustom.Click
        ' Build a Encoding List.
        Dim encoderForm As New FrmEncoders

        ' Show the Encoding Form
        If encoderForm.ShowDialog = Windows.Forms.DialogResult.OK Then


        End If
        encoderForm.Dispose()

        ' Refresh the Status Encoding Values.
        RefreshStatusBar()
    End Sub
#End Region

End Class
