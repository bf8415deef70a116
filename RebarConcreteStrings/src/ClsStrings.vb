Imports System.Text

Public Class ClsStrings

    Public Function ToAlternateCase(ByVal sText As String, ByVal StartWithLowerCase As Boolean, _
      Optional ByVal CalculateWord As Boolean = False) As String
        'returns the string with alternating case, starting either with upper or lower depending on the value of StartWithLowerCase
        'has an option to ignore counting spaces as characters
        Dim strb As New StringBuilder
        Dim i As Integer
        ' True means the next counted character is lowered, and each counted character flips it.
        Dim lastlower As Boolean = StartWithLowerCase

        ' Nothing compares equal to "" here, so both return "".
        If sText <> "" Then
            ' With StartWithLowerCase False, "Hello World" gives "HeLlO WoRlD", or "HeLlO wOrLd"
            ' when CalculateWord skips the space.
            While i <> sText.Length
                'check to see if it is a space and we are calculating the word
                If CalculateWord AndAlso sText.Substring(i, 1) = " " Then
                    'append the space and continue to avoid counting the space as a character for case calculation
                    strb.Append(sText.Substring(i, 1))
                ElseIf lastlower = False Then
                    strb.Append(sText.Substring(i, 1).ToUpper)
                    lastlower = True
                ElseIf lastlower Then
                    strb.Append(sText.Substring(i, 1).ToLower)
                    lastlower = False
                End If
                i += 1
            End While
        End If

        Return strb.ToString
    End Function

End Class
