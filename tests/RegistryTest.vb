<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests that touch the saved code page: each test starts with none saved, and Dispose
''' puts EncCodePage back as the test found it. The test command points MONO_REGISTRY_PATH at a fresh folder.
''' </summary>
Public MustInherit Class RegistryTest
    Implements IDisposable

    Private ReadOnly m_Saved As Object = New ClsEncoding().EncoderCodePage

    Protected Sub New()
        RemoveSavedCodePage()
    End Sub

    Private Shared Sub RemoveSavedCodePage()
        Registry.LocalMachine.OpenSubKey("Software\SolroTia\Framework\Voice", True)?.DeleteValue("EncCodePage", False)
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        If m_Saved Is Nothing Then
            RemoveSavedCodePage()
        Else
            Dim encoding As New ClsEncoding
            encoding.EncoderCodePage = m_Saved
        End If
    End Sub
End Class
