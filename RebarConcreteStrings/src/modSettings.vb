''' <summary>
''' Shared constants; MessageBoxTitle captions the encoder form's no-selection warning.
''' </summary>
Module modSettings

    Public Const MessageBoxTitle As String = "Oops!"
    Public Const ProductString As String = "Voice"

End Module
