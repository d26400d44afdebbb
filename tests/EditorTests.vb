Imports System.Windows.Forms
Imports Xunit
Imports Mtlite_dt

' Runs the editor's real forms; needs a display (xvfb-run -a). The dialog reads the editor's
' MainForm default instance, as it does when the program runs.
Public Class EditorTests
    Implements IDisposable

    ''' <summary>
    ''' The My.Forms default instance, which is the same MainForm object the dialog reads; accessing
    ''' it creates one if none exists.
    ''' </summary>
    Private ReadOnly Main As MainForm = Global.Mtlite_dt.My.MyProject.Forms.MainForm

    ''' <summary>
    ''' Runs after each test: it disposes every open form, then clears the default instance so the
    ''' next test's access builds a fresh MainForm.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the collection first, because disposing a form removes it from OpenForms
        ' during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        Global.Mtlite_dt.My.MyProject.Forms.MainForm = Nothing
    End Sub

    ' Runs act on the first shown form that fits, from a timer that ticks inside the modal loop.
    Private Shared Sub WhenShown(ByVal fits As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        ' A Windows Forms timer ticks on the UI thread through the message loop, so it still fires
        ' while ShowDialog or another modal loop is pumping messages.
        Dim tmr As New Timer()
        tmr.Interval = 50
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
                                     ' Visible skips forms that have been created but not yet
                                     ' shown.
                                     If f.Visible AndAlso fits(f) Then
                                         ' Stopping before act makes the action run once, even if
                                         ' act opens another modal loop that keeps pumping ticks.
                                         tmr.Stop()
                                         act(f)
                                         Exit Sub
                                     End If
                                 Next
                             End Sub
        tmr.Start()
    End Sub

    Private Function OpenDialogFromMain(ByVal act As Action(Of MsgReSettingEditForm)) As MsgReSettingEditForm
        Dim seen As MsgReSettingEditForm = Nothing
        WhenShown(Function(f) TypeOf f Is MsgReSettingEditForm,
                  Sub(f)
                      seen = CType(f, MsgReSettingEditForm)
                      act(seen)
                  End Sub)
        ' PerformClick does nothing on a button that cannot be selected, so the main form must be
        ' shown first.
        Main.Show()
        ' Runs MsgSetBtn_Click synchronously; it returns only after act has closed the dialog, so
        ' seen is filled by the next line.
        Main.MsgSetBtn.PerformClick()
        Return seen
    End Function

    <Fact>
    Public Sub MainFormCarriesTextsIntoTheDialogAndBackOnlyOnOk()
        Main.Msg1Txt.Text = "one"
        Main.Msg2Txt.Text = "two"
        Dim dlg As MsgReSettingEditForm = OpenDialogFromMain(Sub(d)
                                                                 d.Msg2Txt.Text = "typed"
                                                                 d.OkBtn.PerformClick()
                                                             End Sub)
        Assert.Equal("メッセージ設定", dlg.Text)
        Assert.Equal("one", dlg.Msg1Txt.Text)
        ' Msg3Txt was never set, so its empty text goes into the dialog and comes back unchanged.
        Assert.Equal(New String() {"one", "typed", ""}, New String() {Main.Msg1Txt.Text, Main.Msg2Txt.Text, Main.Msg3Txt.Text})

        ' Cancelling discards the dialog's edit, so Msg1Txt keeps "one".
        OpenDialogFromMain(Sub(d)
                               d.Msg1Txt.Text = "changed"
                               d.CancelBtn.PerformClick()
                           End Sub)
        Assert.Equal("one", Main.Msg1Txt.Text)
    End Sub

    <Fact>
    Public Sub OkWithAForbiddenSequenceWarnsAndKeepsTheDialogAndOldTexts()
        ' Each string holds one sequence the dialog is expected to reject: "$$", ">,<", or a
        ' double quote followed by a colon.
        For Each bad As String In New String() {"a$$b", "a>,<b", "a" & Chr(34) & ":b"}
            Dim dlg As New MsgReSettingEditForm("(ABC)")
            dlg.Msg(0) = "old"
            ' Show, not ShowDialog, so the OK click below returns and the dialog can still be
            ' inspected.
            dlg.Show()
            Assert.Equal("ABC設定", dlg.Text)
            dlg.Msg3Txt.Text = bad
            Dim warned As Boolean = False
            ' Any other visible form counts as the warning; closing it lets the OK handler
            ' continue.
            WhenShown(Function(f) Not TypeOf f Is MsgReSettingEditForm AndAlso Not TypeOf f Is MainForm,
                      Sub(f)
                          warned = True
                          f.Close()
                      End Sub)
            dlg.OkBtn.PerformClick()
            Assert.True(warned, bad)
            Assert.True(dlg.Visible, bad)
            Assert.False(dlg.OkBtnClickFlag)
            ' Msg(0) keeps the value set before Show, and Msg(2) stays Nothing, showing the texts
            ' were not written back.
            Assert.Equal("old", dlg.Msg(0))
            Assert.Null(dlg.Msg(2))
        Next
    End Sub

    <Fact>
    Public Sub VoiceGroupFollowsTheVoiceOption()
        For Each voiceOn As Boolean In New Boolean() {False, True}
            ' The dialog reads this check box from the default MainForm when it is shown.
            Main.VoiceOptCheck.Checked = voiceOn
            Dim dlg As New MsgReSettingEditForm("(ABC)")
            dlg.Show()
            Assert.Equal(voiceOn, dlg.VoiceEditField.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub GetFileNameWithAndWithoutExtension()
        Assert.Equal("voice.wav", Main.GetFileName("/snd/voice.wav", True))
        Assert.Equal("voice", Main.GetFileName("/snd/voice.wav", False))
        ' Nothing and "" both take the early return.
        Assert.Equal("", Main.GetFileName(Nothing, False))
        Assert.Equal("", Main.GetFileName("", True))
    End Sub
End Class
