' Lists every available encoding plus a Default row for code page 0, shading the row that matches
' the stored registry setting. Go and Apply save the selected row's code page; Apply then rebuilds
' the list to move the shading.
Imports System.Text

Public Class FrmEncoders
    Private EncodingClass As New ClsEncoding

    Private Sub FrmEncoders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadListView()
    End Sub

    Private Sub LoadListView()
        With lvEncoders
            ' Columns are added on every load; Apply's Clear removes columns as well as items, so
            ' they aren't duplicated.
            .Columns.Add("Code Page", 50, HorizontalAlignment.Left)
            .Columns.Add("Name", 100, HorizontalAlignment.Left)
            .Columns.Add("Display Name", 300, HorizontalAlignment.Left)
        End With

        Dim defaultEncoding As Encoding = System.Text.Encoding.GetEncoding(0)

        Call PopulateListView(0, "Default", defaultEncoding.CodePage & " - " & defaultEncoding.EncodingName)

        Dim enc As EncodingInfo
        Dim encs() As EncodingInfo = System.Text.Encoding.GetEncodings()
        For Each enc In encs
            Call PopulateListView(enc.CodePage, enc.Name, enc.DisplayName)
        Next
    End Sub

    Private Sub PopulateListView(ByRef codePage As Integer, ByRef encName As String, ByRef encDisplayName As String)
        Dim item(3) As String
        Dim lvItem As ListViewItem

        item(0) = CStr(codePage)
        item(1) = encName
        item(2) = encDisplayName

        lvItem = New ListViewItem(item)

        ' The stored value is read from the registry for each row; a stored "65001" string matches
        ' the row for page 65001 through a late-bound comparison.
        If EncodingClass.EncoderCodePage = codePage Then
            lvItem.BackColor = Color.Silver
        Else
            lvItem.BackColor = Color.White
        End If
        ' Pages in this list are drawn blue; GoTo skips the black default.
        Select Case codePage
            Case 0, 1200, 1201, 1252, 12000, 12001, 20127, 65000, 65001
                lvItem.ForeColor = Color.Blue
                GoTo Done
        End Select
        lvItem.ForeColor = Color.Black
Done:
        lvEncoders.Items.Add(lvItem)
    End Sub

    Private Sub BtnGo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnGo.Click
        SelectEncoder()
        ' SelectEncoder already warned when nothing is selected; this keeps the dialog open.
        If lvEncoders.SelectedItems.Count = 0 Then Exit Sub
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnApply.Click
        SelectEncoder()
        lvEncoders.Clear()
        LoadListView()
    End Sub

    Private Sub SelectEncoder()
        Try
            Dim enc As New ClsEncoding
            ' Saves the first column text, so the Default row stores "0"; with no selection
            ' SelectedItems(0) throws and the warning shows.
            enc.EncoderCodePage = lvEncoders.SelectedItems(0).Text
        Catch e As ArgumentOutOfRangeException
            MessageBox.Show("You need to select something!", MessageBoxTitle, _
             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub LinkRebarFrameAbout_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    
End Class
