''' <summary>
''' Select Encoding, shown modeless so that no test waits on a modal box.
''' </summary>
Public Class FrmEncodersTests
    Inherits RegistryTest

    ''' <summary>
    ''' VB runs these initializers after the base constructor, so the saved code page is already
    ''' removed when the dialog and the encoding object are built, and xUnit builds a new instance
    ''' for each test.
    ''' </summary>
    Private ReadOnly Dialog As New FrmEncoders
    Private ReadOnly Encoding As New ClsEncoding

    ''' <summary>
    ''' The dialog is disposed first, and then the base puts the saved code page back.
    ''' </summary>
    Public Overrides Sub Dispose()
        Dialog.Dispose()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Show is modeless, so no test blocks; DoEvents lets the dialog load and fill its list before
    ''' the asserts read it.
    ''' </summary>
    Private Sub Open()
        Dialog.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Single fails the test if no row, or more than one row, has this code page as its
    ''' first-column text.
    ''' </summary>
    Private Function Row(ByVal codePage As Integer) As ListViewItem
        Return Dialog.lvEncoders.Items.Cast(Of ListViewItem)().Single(Function(item) item.Text = CStr(codePage))
    End Function

    <Fact>
    Public Sub ApplySavesTheRowAndMovesTheSilver()
        Open()
        ' With nothing saved, the silver row is row 0.
        Assert.Equal(Color.Silver, Row(0).BackColor)

        Row(1252).Selected = True
        Dialog.BtnApply.PerformClick()

        Assert.Equal("1252", Encoding.EncoderCodePage)
        Assert.Equal(Color.Silver, Row(1252).BackColor)
        Assert.Equal(Color.White, Row(0).BackColor)
        Assert.Equal(3, Dialog.lvEncoders.Columns.Count)
    End Sub

    <Fact>
    Public Sub GoSavesTheRowAndClosesWithOK()
        Open()
        Row(1200).Selected = True

        Dialog.BtnGo.PerformClick()

        Assert.Equal("1200", Encoding.EncoderCodePage)
        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
    End Sub

    <Fact>
    Public Sub CancelClosesAndSavesNothing()
        Open()
        Row(1252).Selected = True

        Dialog.BtnCancel.PerformClick()

        ' The base removed the value before the test, so Null shows that Cancel wrote nothing.
        Assert.Null(Encoding.EncoderCodePage)
        Assert.Equal(DialogResult.Cancel, Dialog.DialogResult)
    End Sub

    <Fact>
    Public Sub RowsListDefaultFirstCommonBlueAndSavedSilver()
        ' The value is saved before Open so that the dialog finds 437 when it loads.
        Encoding.EncoderCodePage = "437"
        Open()

        Dim first As ListViewItem = Dialog.lvEncoders.Items(0)
        Assert.Equal({"0", "Default"}, {first.Text, first.SubItems(1).Text})
        ' Pages 0, 1200, 1252 and 65001 are blue; 437 stays black, but it is silver because it is
        ' the saved page.
        Assert.All({0, 1200, 1252, 65001}, Sub(page) Assert.Equal(Color.Blue, Row(page).ForeColor))
        Assert.Equal(Color.Black, Row(437).ForeColor)
        Assert.Equal(Color.Silver, Row(437).BackColor)
        Assert.Equal(Color.White, Row(0).BackColor)
    End Sub
End Class
