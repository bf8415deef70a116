''' <summary>
''' The rules that the jobs rest on: alternate case, encoding names and the saved code page.
''' </summary>
Public Class RulesTests
    Inherits RegistryTest

    ''' <summary>
    ''' For "Hello World" with spaces counted, the space takes a turn, so "W" comes out upper. When
    ''' spaces are skipped, "w" follows "O" and comes out lower. Both Nothing and "" give "".
    ''' </summary>
    <Theory>
    <InlineData("Hello World", False, False, "HeLlO WoRlD")>
    <InlineData("Hello World", False, True, "HeLlO wOrLd")>
    <InlineData("Hello World", True, False, "hElLo wOrLd")>
    <InlineData("", True, True, "")>
    <InlineData(Nothing, True, True, "")>
    Public Sub ToAlternateCaseStartsAsToldAndCountsSpacesUnlessToldNot(ByVal text As String, ByVal startLower As Boolean, ByVal skipSpaces As Boolean, ByVal expected As String)
        Assert.Equal(expected, New ClsStrings().ToAlternateCase(text, startLower, skipSpaces))
    End Sub

    <Fact>
    Public Sub EncodingDisplayNameNamesDefaultListedAndUnknownPages()
        Dim names As New ClsEncoding
        ' The expected name comes from the platform's own list of encodings, so the test holds on
        ' any platform that lists 1252.
        Dim listed As EncodingInfo = System.Text.Encoding.GetEncodings().First(Function(info) info.CodePage = 1252)

        Assert.Equal("Default - " & System.Text.Encoding.GetEncoding(0).EncodingName, names.GetEncodingDisplayName(0))
        Assert.Equal(listed.DisplayName, names.GetEncodingDisplayName(1252))
        ' A page missing from that list is expected to be named "Unknown".
        Assert.Equal("Unknown", names.GetEncodingDisplayName(4242))
    End Sub

    <Fact>
    Public Sub EncoderCodePageIsNothingUntilSavedThenReadsBack()
        Dim encoding As New ClsEncoding
        ' Null holds here because the base constructor removed any saved value before the test.
        Assert.Null(encoding.EncoderCodePage)

        encoding.EncoderCodePage = "1252"
        Assert.Equal("1252", encoding.EncoderCodePage)
    End Sub
End Class
