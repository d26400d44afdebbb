''' <summary>
''' Edits three messages and their voice files through a MsgReSettingEditForm. The click handler
''' copies each text box and the matching _VoiceFilePath entry into the dialog by index and shows it
''' modally. It copies both back only when the dialog reports OK, so Cancel leaves them as they
''' were. GetFileName turns a path into a bare file name, with or without its extension.
''' </summary>
Public Class MainForm
    Private Const MsgEventCode As String = "(メッセージ)"
    ''' <summary>
    ''' Entries 0 to 2 belong to Msg1Txt, Msg2Txt and Msg3Txt, in that order.
    ''' </summary>
    Private _VoiceFilePath(2) As String                 '音声ファイル情報

    '* *****************************************************************
    '*   ファイル名取得（flag = True で拡張子付き）
    '* *****************************************************************
    Public Function GetFileName(ByVal FilePath As String, ByVal flag As Boolean) As String
        ' Nothing and "" both return "" before any Path call.
        If String.IsNullOrEmpty(FilePath) Then
            Return ""
        End If
        If flag Then
            Return System.IO.Path.GetFileName(FilePath)
        End If
        Return System.IO.Path.GetFileNameWithoutExtension(FilePath)
    End Function
    '* *****************************************************************
    '*   メッセージ設定ボタンイベント
    '* *****************************************************************
    Private Sub MsgSetBtn_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MsgSetBtn.Click
        Dim MsgTxt As TextBox() = New TextBox() {Msg1Txt, Msg2Txt, Msg3Txt}
        Dim entryForm As MsgReSettingEditForm = New MsgReSettingEditForm(MsgEventCode)
        For i As Integer = 0 To 2
            entryForm.Msg(i) = MsgTxt(i).Text
            entryForm.VoiceFilePath(i) = _VoiceFilePath(i)
        Next
        ' ShowDialog blocks until the dialog closes, so the flag below is read only after the user
        ' has finished.
        entryForm.ShowDialog()
        If entryForm.OkBtnClickFlag = True Then
            'ダイアログの情報を取得する
            For i As Integer = 0 To 2
                MsgTxt(i).Text = entryForm.Msg(i)
                _VoiceFilePath(i) = entryForm.VoiceFilePath(i)
            Next
        End If

    End Sub

End Class
