' Keeps a chosen encoding code page in a local machine registry value and turns a code page number
' into a readable encoding name.
Imports System.Text
Imports Microsoft.Win32

Public Class ClsEncoding

    Public Property EncoderCodePage() As Object
        Get
            ' Opened read-only; when the key is absent the getter returns Nothing.
            Dim ret As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\SolroTia\Framework\Voice")

            If ret IsNot Nothing Then
                EncoderCodePage = ret.GetValue("EncCodePage")
                ret.Close()
            End If

            ret = Nothing
        End Get
        Set(ByVal value As Object)
            ' CreateSubKey opens the key writable, creating it if needed.
            Dim ret As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\SolroTia\Framework\Voice")

            ret.SetValue("EncCodePage", value)
            ret.Close()

            ret = Nothing
        End Set
    End Property

    Public Function GetEncodingDisplayName(Optional ByVal codePage As Integer = Nothing) As String

        Dim defaultEncoding As Encoding = System.Text.Encoding.GetEncoding(0)
        Dim enc As EncodingInfo
        Dim encDisplayName As String = "Unknown"

        Dim encs() As EncodingInfo = System.Text.Encoding.GetEncodings()
        For Each enc In encs
            ' An omitted codePage is 0, so each listed encoding with a nonzero page sets the
            ' Default text; a nonzero page with no match stays Unknown.
            If enc.CodePage = codePage Then
                encDisplayName = enc.DisplayName
            ElseIf codePage = Nothing Then
                encDisplayName = "Default - " & defaultEncoding.EncodingName
            End If
        Next

        Return encDisplayName

    End Function


End Class
