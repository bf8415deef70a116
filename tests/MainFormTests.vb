''' <summary>
''' The jobs of the main window, on a MainForm shown as the program shows it.
''' </summary>
Public Class MainFormTests
    Inherits RegistryTest

    ''' <summary>
    ''' Field initializers run after the base constructor, so the saved code page is gone before the
    ''' form is built, and each test gets a fresh form.
    ''' </summary>
    Private ReadOnly Form As New MainForm

    Private Sub Open()
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The form is closed before the base puts back the saved code page.
    ''' </summary>
    Public Overrides Sub Dispose()
        Form.Dispose()
        MyBase.Dispose()
    End Sub

    ' The arrow button that the stand-in shows for a header's button spec, as a user clicks it.
    Private Shared Sub ClickArrow(ByVal header As KryptonHeader)
        ' Single expects exactly one Button child on the header. PerformClick goes through the
        ' view's OnClick, so the spec's Click and the header's ButtonSpecClick fire as they would
        ' for a real click.
        header.Controls.OfType(Of Button)().Single().PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The text is parsed in the current culture and compared with the absolute distance from Now;
    ''' for example "12:00:01" against 12:00:02 gives 1 second and passes, and anything over 2
    ''' seconds fails.
    ''' </summary>
    Private Shared Sub AssertNearNow(ByVal time As String)
        Assert.InRange((DateTime.Parse(time) - Now).Duration.TotalSeconds, 0, 2)
    End Sub

    <Fact>
    Public Sub StartNamesTheDefaultAndTheEightCodePages()
        Open()
        Dim encoding As New ClsEncoding
        ' GetEncoding(0) gives the platform's default encoding, so the expected name follows the
        ' machine the test runs on.
        Dim defaultName As String = "Default - " & System.Text.Encoding.GetEncoding(0).EncodingName

        Assert.Equal("Concrete Voice", Form.Text)
        AssertNearNow(Form.DigitalClock.DigitText)
        Assert.Equal(defaultName, Form.BtnStatusEncoding.Text)
        Assert.Equal(defaultName, Form.mnuEncDefault.Text)
        ' Assert.Equal compares the two sequences item by item, so the menu items must name these
        ' pages in exactly this order.
        Assert.Equal({1200, 1201, 1252, 12000, 12001, 20127, 65000, 65001}.Select(Function(page) encoding.GetEncodingDisplayName(page)),
                     {Form.mnuEnc1, Form.mnuEnc2, Form.mnuEnc3, Form.mnuEnc4, Form.mnuEnc5, Form.mnuEnc6, Form.mnuEnc7, Form.mnuEnc8}.Select(Function(item) item.Text))
    End Sub

    <Fact>
    Public Sub ClockTimerShowsTheTimeAndTheLongDate()
        Open()
        ' Both values are cleared so that the loop below can only end when a timer tick writes
        ' them again.
        Form.DigitalClock.DigitText = ""
        Form.HeaderClock.ValuesPrimary.Heading = ""
        ' The three-second deadline bounds the wait. Each 50 ms pass pumps messages so the timer
        ' can tick without the loop spinning hot.
        Dim deadline As Date = Now.AddSeconds(3)
        While Form.DigitalClock.DigitText = "" AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While

        AssertNearNow(Form.DigitalClock.DigitText)
        Assert.Equal(Now.ToLongDateString, Form.HeaderClock.ValuesPrimary.Heading)
    End Sub

    <Fact>
    Public Sub ClockArrowCollapsesToTheTimeAndExpandsToTheDate()
        Open()
        ' The clock group's heading bar is its only KryptonHeader child.
        Dim header As KryptonHeader = Form.HeaderClock.Controls.OfType(Of KryptonHeader)().Single()
        Dim expandedHeight As Integer = Form.HeaderClock.Height

        ClickArrow(header)
        Assert.True(Form.HeaderClock.Collapsed)
        Assert.False(Form.DigitalClock.Visible)
        ' A collapsed group keeps only its bar, so its height must be above zero and below the
        ' expanded height.
        Assert.InRange(Form.HeaderClock.Height, 1, expandedHeight - 1)
        ' While collapsed, the bar heading shows the time instead of the date.
        AssertNearNow(Form.HeaderClock.ValuesPrimary.Heading)

        ClickArrow(header)
        Assert.False(Form.HeaderClock.Collapsed)
        Assert.Equal(expandedHeight, Form.HeaderClock.Height)
        Assert.Equal(Now.ToLongDateString, Form.HeaderClock.ValuesPrimary.Heading)
        AssertNearNow(Form.DigitalClock.DigitText)
    End Sub

    <Fact>
    Public Sub NavigationArrowCollapsesThePanelAndBringsItBack()
        Open()
        ' These are the navigation items that must disappear while the panel is collapsed.
        Dim hidden As Control() = {Form.NavBorder1, Form.NavBorder2, Form.NavBorder3, Form.BtnOptions, Form.BtnCharacter, Form.HeaderClock}

        ClickArrow(Form.NavHeader)
        Assert.Equal(VisualOrientation.Left, Form.NavHeader.Orientation)
        Assert.Equal(30, Form.splMain.SplitterDistance)
        ' With invisible children skipped, the point (10, 200) lands on the header, which shows
        ' that the header now stands along the side of the panel.
        Assert.Same(Form.NavHeader, Form.GrbNavigation.Panel.GetChildAtPoint(New Point(10, 200), GetChildAtPointSkip.Invisible))
        Assert.All(hidden, Sub(control) Assert.False(control.Visible))
        Assert.Equal("Please expand this panel to view the Options.", Form.NavHeader.Values.Description)
        ' After each click the arrow points the way the next click will move the panel.
        Assert.Equal(PaletteButtonSpecStyle.ArrowRight, Form.BtnSpecNavCollapse.Type)

        ClickArrow(Form.NavHeader)
        Assert.Equal(VisualOrientation.Top, Form.NavHeader.Orientation)
        Assert.Equal(200, Form.splMain.SplitterDistance)
        Assert.All(hidden, Sub(control) Assert.True(control.Visible))
        Assert.Equal("", Form.NavHeader.Values.Description)
        Assert.Equal(PaletteButtonSpecStyle.ArrowLeft, Form.BtnSpecNavCollapse.Type)
    End Sub

    <Fact>
    Public Sub NavigationButtonsCheckOneAndNameTheHeader()
        Open()
        ' The click toggles the button and goes through the check set, which unchecks the other
        ' button.
        Form.BtnCharacter.PerformClick()
        Assert.Equal("Character", Form.NavHeader.Values.Heading)
        Assert.True(Form.BtnCharacter.Checked)
        Assert.False(Form.BtnOptions.Checked)

        Form.BtnOptions.PerformClick()
        Assert.Equal("Options", Form.NavHeader.Values.Heading)
        Assert.False(Form.BtnCharacter.Checked)
    End Sub

    <Fact>
    Public Sub AlternateCaseChangesTheSelectionAlone()
        Open()
        Form.rtfMain.Text = "make this text alternate"
        ' Select(5, 9) covers "this text". The expected result starts lower case and does not
        ' count the space, while the words outside the selection stay untouched.
        Form.rtfMain.Select(5, 9)

        Form.mnuAlternateCase.PerformClick()

        Assert.Equal("make tHiS tExT alternate", Form.rtfMain.Text)
    End Sub

    <Fact>
    Public Sub DefaultEncodingSavesZeroAndNamesTheDefault()
        Dim encoding As New ClsEncoding
        ' The page is saved before Open so that the status button starts by naming 1252.
        encoding.EncoderCodePage = "1252"
        Open()
        Assert.Equal(encoding.GetEncodingDisplayName(1252), Form.BtnStatusEncoding.Text)

        Form.mnuEncDefault.PerformClick()

        Assert.Equal(0, encoding.EncoderCodePage)
        Assert.Equal("Default - " & System.Text.Encoding.GetEncoding(0).EncodingName, Form.BtnStatusEncoding.Text)
    End Sub
End Class
