''' <summary>
''' The jobs of the main window, on a MainForm shown as the program shows it.
''' </summary>
Public Class MainFormTests
    Inherits RegistryTest

    Private ReadOnly Form As New MainForm

    Public Sub New()
        RemoveSavedCodePage()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Overrides Sub Dispose()
        Form.Dispose()
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub StartNamesTheDefaultAndTheEightCodePages()
        Dim encoding As New ClsEncoding
        Dim defaultName As String = "Default - " & System.Text.Encoding.GetEncoding(0).EncodingName

        Assert.Equal("Concrete Voice", Form.Text)
        Assert.Equal(defaultName, Form.BtnStatusEncoding.Text)
        Assert.Equal(defaultName, Form.mnuEncDefault.Text)
        Assert.Equal({1200, 1201, 1252, 12000, 12001, 20127, 65000, 65001}.Select(Function(page) encoding.GetEncodingDisplayName(page)),
                     {Form.mnuEnc1, Form.mnuEnc2, Form.mnuEnc3, Form.mnuEnc4, Form.mnuEnc5, Form.mnuEnc6, Form.mnuEnc7, Form.mnuEnc8}.Select(Function(item) item.Text))
    End Sub
End Class
